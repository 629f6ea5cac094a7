' Maps one content-version record of the remote SOAP object model to and from XML so it can travel
' in web-service calls, carrying file bytes, descriptive metadata, rating counts and links to
' related user, document and location objects. Each public property wraps a private backing field,
' and its setter stores the value and then calls the inherited RaisePropertyChanged with the
' property's own name, so bound listeners see every assignment. The XmlSerializer decides the wire
' shape through attributes. Order fixes the element sequence, and IsNullable writes empty
' references as nil elements. Each nullable number, date or flag has a companion Specified switch
' that decides whether its element is written at all.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Serializable lets the field values be copied by runtime serialization, and
    ''' DebuggerStepThrough makes the debugger step over these one-line accessors. DesignerCategory
    ''' keeps the class opening as code rather than in a designer, and XmlType makes the serializer
    ''' qualify this type and its child elements with the sobject enterprise SOAP namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class ContentVersion
        Inherits sObject
        
        ''' <summary>
        ''' Reference-type backing fields like this one have no Specified companion. A Nothing value
        ''' is still written, as an empty element marked nil, because the property carries
        ''' IsNullable.
        ''' </summary>
        Private checksumField As String
        
        ''' <summary>
        ''' Holds a full related object, separate from the plain identifier kept in
        ''' contentDocumentIdField; nothing in this class ties the two together.
        ''' </summary>
        Private contentDocumentField As ContentDocument
        
        Private contentDocumentIdField As String
        
        Private contentModifiedByIdField As String
        
        ''' <summary>
        ''' Nullable value fields start as Nothing and pair with the Boolean flag just below; both
        ''' the value and the flag must be set for the value to reach the XML output.
        ''' </summary>
        Private contentModifiedDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Defaults to False, so a new object leaves ContentModifiedDate out of a request even
        ''' after a date is assigned, until ContentModifiedDateSpecified is set to True. When a
        ''' response is read, the serializer sets this flag to True if the element was present.
        ''' </summary>
        Private contentModifiedDateFieldSpecified As Boolean
        
        Private contentSizeField As System.Nullable(Of Integer)
        
        Private contentSizeFieldSpecified As Boolean
        
        Private contentUrlField As String
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private featuredContentBoostField As System.Nullable(Of Integer)
        
        Private featuredContentBoostFieldSpecified As Boolean
        
        ''' <summary>
        ''' Only the calendar date survives serialization of this value, because its property is
        ''' typed as xs:date. A value of noon on some day reads back as midnight of that same day.
        ''' </summary>
        Private featuredContentDateField As System.Nullable(Of Date)
        
        Private featuredContentDateFieldSpecified As Boolean
        
        Private fileTypeField As String
        
        Private firstPublishLocationField As Name
        
        Private firstPublishLocationIdField As String
        
        ''' <summary>
        ''' Holds a nested QueryResult object rather than an array of records, so related rows come
        ''' wrapped in whatever shape QueryResult defines.
        ''' </summary>
        Private historiesField As QueryResult
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private isLatestField As System.Nullable(Of Boolean)
        
        Private isLatestFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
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
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private tagCsvField As String
        
        Private titleField As String
        
        ''' <summary>
        ''' The array reference is stored exactly as assigned. Changing the bytes of that array
        ''' later alters what will be serialized, and no change notification is raised.
        ''' </summary>
        Private versionDataField As Byte()
        
        Private versionNumberField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Checksum() As String
            Get
                Return Me.checksumField
            End Get
            Set
                ' The field is updated before the notification fires, so a handler reading the
                ' property sees the new value. The notification is raised on every assignment,
                ' even when the new value equals the old one.
                Me.checksumField = value
                Me.RaisePropertyChanged("Checksum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ContentDocument() As ContentDocument
            Get
                ' Setting the related object does not update ContentDocumentId, and setting the
                ' identifier does not update this object. The two are written as separate elements
                ' in positions 1 and 2, and any agreement between them is up to the caller.
                Return Me.contentDocumentField
            End Get
            Set
                Me.contentDocumentField = value
                Me.RaisePropertyChanged("ContentDocument")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ContentModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.contentModifiedDateField
            End Get
            Set
                ' Assigning a date here leaves ContentModifiedDateSpecified untouched, so callers
                ' must set that flag separately for the date to be sent.
                Me.contentModifiedDateField = value
                Me.RaisePropertyChanged("ContentModifiedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ContentModifiedDateSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag off the wire. The serializer links it to
                ' ContentModifiedDate only by the name suffix Specified, so renaming either
                ' property breaks the link and changes which elements get emitted.
                Return Me.contentModifiedDateFieldSpecified
            End Get
            Set
                Me.contentModifiedDateFieldSpecified = value
                ' Raises its own notification, separate from the one raised when the date itself
                ' changes.
                Me.RaisePropertyChanged("ContentModifiedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property ContentSize() As System.Nullable(Of Integer)
            Get
                ' With ContentSize = 2048 and ContentSizeSpecified False, no ContentSize element
                ' is written. With the flag True, the element holds 2048. With the flag True and
                ' the value Nothing, an element marked nil is written.
                Return Me.contentSizeField
            End Get
            Set
                Me.contentSizeField = value
                Me.RaisePropertyChanged("ContentSize")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property CreatedBy() As User
            Get
                Return Me.createdByField
            End Get
            Set
                ' Like the other user links, assigning CreatedBy leaves CreatedById unchanged.
                ' Code that sends only one of them must set that one deliberately.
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
                ' Unlike FeaturedContentDate, this has no DataType override, so the time of day is
                ' kept and the value is written as xs:dateTime.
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
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property FeaturedContentBoost() As System.Nullable(Of Integer)
            Get
                Return Me.featuredContentBoostField
            End Get
            Set
                ' Follows the same two-step rule as the other nullable numbers. A boost of 5 is
                ' sent only once FeaturedContentBoostSpecified is also True.
                Me.featuredContentBoostField = value
                Me.RaisePropertyChanged("FeaturedContentBoost")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=12)>  _
        Public Property FeaturedContentDate() As System.Nullable(Of Date)
            Get
                ' DataType date drops the time part on the wire. Any time component held in memory
                ' is not written and is not restored on reading.
                Return Me.featuredContentDateField
            End Get
            Set
                Me.featuredContentDateField = value
                Me.RaisePropertyChanged("FeaturedContentDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FeaturedContentDateSpecified() As Boolean
            Get
                Return Me.featuredContentDateFieldSpecified
            End Get
            Set
                Me.featuredContentDateFieldSpecified = value
                Me.RaisePropertyChanged("FeaturedContentDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property FirstPublishLocation() As Name
            Get
                ' Typed as Name, a separate class, rather than a specific object type, so whatever
                ' object is referenced is read into that shape. Setting it leaves
                ' FirstPublishLocationId unchanged.
                Return Me.firstPublishLocationField
            End Get
            Set
                Me.firstPublishLocationField = value
                Me.RaisePropertyChanged("FirstPublishLocation")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property Histories() As QueryResult
            Get
                ' Nothing here means the element was absent or nil in the response. When building
                ' a request, leaving it Nothing still writes a nil element, because the property
                ' is nullable and has no Specified flag.
                Return Me.historiesField
            End Get
            Set
                Me.historiesField = value
                Me.RaisePropertyChanged("Histories")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                ' A nullable Boolean has three states after reading: Nothing when no value was
                ' read, otherwise True or False. IsDeletedSpecified tells whether the element was
                ' present at all.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property IsLatest() As System.Nullable(Of Boolean)
            Get
                Return Me.isLatestField
            End Get
            Set
                ' Setting IsLatest to False is not the same as leaving it unset. False is written
                ' only when IsLatestSpecified is True, and otherwise the element is skipped.
                Me.isLatestField = value
                Me.RaisePropertyChanged("IsLatest")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                ' Assigning the user object does not change LastModifiedById, and the two are
                ' serialized independently at positions 19 and 20.
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' Kept as a full date and time, in contrast to FeaturedContentDate. As with the
                ' other dates, it reaches the XML only when LastModifiedDateSpecified is True.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property NegativeRatingCount() As System.Nullable(Of Integer)
            Get
                Return Me.negativeRatingCountField
            End Get
            Set
                ' NegativeRatingCount, PositiveRatingCount and RatingCount are independent fields.
                ' Setting the first two to 3 and 2 leaves RatingCount as it was, not 5.
                Me.negativeRatingCountField = value
                Me.RaisePropertyChanged("NegativeRatingCount")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property Owner() As User
            Get
                Return Me.ownerField
            End Get
            Set
                ' Assigning Owner leaves OwnerId unchanged, so both must be set if both are meant
                ' to be sent.
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property PathOnClient() As String
            Get
                Return Me.pathOnClientField
            End Get
            Set
                ' The setter stores the text unchanged, with no validation or normalising, and any
                ' string including Nothing is serialized as given.
                Me.pathOnClientField = value
                Me.RaisePropertyChanged("PathOnClient")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property RatingCount() As System.Nullable(Of Integer)
            Get
                Return Me.ratingCountField
            End Get
            Set
                ' Whatever count was read from a response stays here until reassigned. The setter
                ' does not check it against the positive and negative counts.
                Me.ratingCountField = value
                Me.RaisePropertyChanged("RatingCount")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                ' Like the other full dates, this keeps the time of day and is sent only when
                ' SystemModstampSpecified is True.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property TagCsv() As String
            Get
                Return Me.tagCsvField
            End Get
            Set
                ' The whole tag text is stored as one string; the setter does no splitting or
                ' trimming.
                Me.tagCsvField = value
                Me.RaisePropertyChanged("TagCsv")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=34)>  _
        Public Property VersionData() As Byte()
            Get
                ' Returns the stored array itself, not a copy, so writes into the returned array
                ' change this object's content without raising a notification.
                Return Me.versionDataField
            End Get
            Set
                ' DataType base64Binary makes the serializer write the bytes as base64 text. For
                ' example, the three bytes 1, 2, 3 become AQID on the wire, and Nothing becomes a
                ' nil element.
                Me.versionDataField = value
                Me.RaisePropertyChanged("VersionData")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property VersionNumber() As String
            Get
                ' Typed as String rather than a number; the setter does no parsing, so any text is
                ' accepted and sent unchanged.
                Return Me.versionNumberField
            End Get
            Set
                ' VersionNumber is the last element at position 35, so any property added after it
                ' needs an Order value above 35 to keep the sequence unambiguous.
                Me.versionNumberField = value
                Me.RaisePropertyChanged("VersionNumber")
            End Set
        End Property
    End Class
    
End Namespace
