' Declares two data classes, Lot__c and LoginIp, in the sForce namespace. XmlSerializer maps them
' to and from elements of the Salesforce enterprise SOAP namespace, and both derive from sObject.
' Each element lives in a private backing field behind a property whose getter returns the field
' and whose setter stores the value and then calls RaisePropertyChanged with the property's name.
' Element order on the wire follows the Order numbers, which restart at 0 in each class. Each
' value-type element is paired with a Boolean Specified flag that decides whether it is written.
' No member here validates, converts or links one value to another.
Namespace sForce

    ''' <summary>
    ''' The XmlType attribute puts every element of this class in the sobject enterprise namespace,
    ''' so XML from another namespace will not bind to these properties. Serializable allows runtime
    ''' serialization of the fields, DebuggerStepThrough makes the debugger step over the accessors,
    ''' and DesignerCategory "code" stops the designer from treating the class as a component. Every
    ''' XmlElement here carries an Order. XmlSerializer refuses a type where some elements have
    ''' Order and others do not, so any new property must get one too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class Lot__c
        Inherits SFDCService.sForce.sObject

        ''' <summary>
        ''' Fields typed QueryResult hold related record collections as received. A null field is
        ''' simply absent data, not an empty collection, so callers must null-check before reading.
        ''' </summary>
        Private attachedContentDocumentsField As SFDCService.sForce.QueryResult

        Private attachmentsField As SFDCService.sForce.QueryResult

        Private combinedAttachmentsField As SFDCService.sForce.QueryResult

        ''' <summary>
        ''' createdByField holds a nested User object while createdByIdField holds only a string
        ''' key. They are separate fields and nothing keeps them in agreement, so setting one leaves
        ''' the other unchanged.
        ''' </summary>
        Private createdByField As SFDCService.sForce.User

        Private createdByIdField As String

        ''' <summary>
        ''' Each Nullable(Of T) field has a Boolean companion ending in FieldSpecified. Both must be
        ''' set: the serializer reads the flag, not the nullability, to decide whether the element
        ''' appears at all.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)

        Private createdDateFieldSpecified As Boolean

        Private feedSubscriptionsForEntityField As SFDCService.sForce.QueryResult

        Private historiesField As SFDCService.sForce.QueryResult

        ''' <summary>
        ''' A three-state value: True, False, or Nothing when no value was received or set.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)

        Private isDeletedFieldSpecified As Boolean

        Private lastModifiedByField As SFDCService.sForce.User

        Private lastModifiedByIdField As String

        Private lastModifiedDateField As System.Nullable(Of Date)

        Private lastModifiedDateFieldSpecified As Boolean

        Private lastReferencedDateField As System.Nullable(Of Date)

        Private lastReferencedDateFieldSpecified As Boolean

        Private lastViewedDateField As System.Nullable(Of Date)

        Private lastViewedDateFieldSpecified As Boolean

        Private nameField As String

        Private notesField As SFDCService.sForce.QueryResult

        Private notesAndAttachmentsField As SFDCService.sForce.QueryResult

        ''' <summary>
        ''' pJName__cField and pJNo__cField are plain strings with no Specified companion, because
        ''' reference types are written or nil-marked based on null alone.
        ''' </summary>
        Private pJName__cField As String

        Private pJNo__cField As String

        ''' <summary>
        ''' Holds a nested record of type kittinganken__c, separate from the string in pJNo__cField.
        ''' Filling one does not fill the other.
        ''' </summary>
        Private pJNo__rField As SFDCService.sForce.kittinganken__c

        Private processInstancesField As SFDCService.sForce.QueryResult

        Private processStepsField As SFDCService.sForce.QueryResult

        Private systemModstampField As System.Nullable(Of Date)

        Private systemModstampFieldSpecified As Boolean

        Private userRecordAccessField As SFDCService.sForce.UserRecordAccess

        Private iPadkitingmanagement__rField As SFDCService.sForce.QueryResult

        ''' <summary>
        ''' The numeric custom values are all Double. The XML carries them as xs:double text, so a
        ''' value read as "12" arrives as 12.0, and nothing here rounds or rejects fractions. Each
        ''' one and its _hidden__c counterpart are independent fields with separate Specified flags.
        ''' </summary>
        Private jyuryoudaisu__cField As System.Nullable(Of Double)

        Private jyuryoudaisu__cFieldSpecified As Boolean

        Private jyuryoudaisu_hidden__cField As System.Nullable(Of Double)

        Private jyuryoudaisu_hidden__cFieldSpecified As Boolean

        Private kakunindaisu__cField As System.Nullable(Of Double)

        Private kakunindaisu__cFieldSpecified As Boolean

        Private kakunindaisu_hidden__cField As System.Nullable(Of Double)

        Private kakunindaisu_hidden__cFieldSpecified As Boolean

        Private lotNo__cField As System.Nullable(Of Double)

        Private lotNo__cFieldSpecified As Boolean

        ''' <summary>
        ''' The only custom String field besides the PJ pair. Being a reference type, it has no
        ''' Specified flag.
        ''' </summary>
        Private lot_ExternalID__cField As String

        Private nouhinDaisuJisseki__cField As System.Nullable(Of Double)

        Private nouhinDaisuJisseki__cFieldSpecified As Boolean

        Private nouhinDaisuJisseki_hidden__cField As System.Nullable(Of Double)

        Private nouhinDaisuJisseki_hidden__cFieldSpecified As Boolean

        Private nouhinDaisuYotei__cField As System.Nullable(Of Double)

        Private nouhinDaisuYotei__cFieldSpecified As Boolean

        ''' <summary>
        ''' Date value that the property below marks with DataType "date", unlike the other Date
        ''' fields in this class.
        ''' </summary>
        Private nouhinYoteibi__cField As System.Nullable(Of Date)

        Private nouhinYoteibi__cFieldSpecified As Boolean

        Private sagyotyudaisu__cField As System.Nullable(Of Double)

        Private sagyotyudaisu__cFieldSpecified As Boolean

        Private sagyotyudaisu_hidden__cField As System.Nullable(Of Double)

        Private sagyotyudaisu_hidden__cFieldSpecified As Boolean

        Private setteidaisu__cField As System.Nullable(Of Double)

        Private setteidaisu__cFieldSpecified As Boolean

        Private setteidaisu_hidden__cField As System.Nullable(Of Double)

        Private setteidaisu_hidden__cFieldSpecified As Boolean

        Private siwakedaisu__cField As System.Nullable(Of Double)

        Private siwakedaisu__cFieldSpecified As Boolean

        Private siwakedaisu_hidden__cField As System.Nullable(Of Double)

        Private siwakedaisu_hidden__cFieldSpecified As Boolean

        Private syukkadaisu__cField As System.Nullable(Of Double)

        Private syukkadaisu__cFieldSpecified As Boolean

        Private syukkadaisu_hidden__cField As System.Nullable(Of Double)

        Private syukkadaisu_hidden__cFieldSpecified As Boolean

        ''' <summary>
        ''' IsNullable true means a null QueryResult is still written, as an element marked xsi:nil,
        ''' rather than omitted. So a new Lot__c serializes nil elements for every unset
        ''' reference-typed property. Order 0 makes this the first element this class writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As SFDCService.sForce.QueryResult
            Get
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' The backing field is updated before the notification, so a handler that reads
                ' the property back sees the new value. The setter does not compare against the
                ' old value, so assigning the same value still notifies.
                Me.attachedContentDocumentsField = value
                ' The string passed must match the property name exactly. A listener keyed on
                ' names would miss changes if this literal drifted from the property after a
                ' rename.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property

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
        Public Property CombinedAttachments() As SFDCService.sForce.QueryResult
            Get
                Return Me.combinedAttachmentsField
            End Get
            Set
                Me.combinedAttachmentsField = value
                Me.RaisePropertyChanged("CombinedAttachments")
            End Set
        End Property

        ''' <summary>
        ''' Order 3 places CreatedBy after CombinedAttachments (2) and before CreatedById (4).
        ''' Renumbering any entry shifts where the element appears relative to its neighbours.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property CreatedBy() As SFDCService.sForce.User
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property

        ''' <summary>
        ''' A string key with no Specified flag: a null value produces a nil element, while any
        ''' string, including an empty one, produces a normal element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CreatedById As String
            Get
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property

        ''' <summary>
        ''' Plain Date without a DataType is written as a full xs:dateTime, time included. Assigning
        ''' a value alone does not send it: CreatedDateSpecified stays False until set, and the
        ''' element is skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the name
        ''' pattern "CreatedDate" plus "Specified". It writes CreatedDate only when the flag is
        ''' True, and sets the flag to True when the element is read. Renaming either property
        ''' breaks that pairing silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own change notification, separate from the one
                ' raised by setting CreatedDate. A caller that sets both triggers two
                ' notifications.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property FeedSubscriptionsForEntity() As SFDCService.sForce.QueryResult
            Get
                Return Me.feedSubscriptionsForEntityField
            End Get
            Set
                Me.feedSubscriptionsForEntityField = value
                Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Histories() As SFDCService.sForce.QueryResult
            Get
                Return Me.historiesField
            End Get
            Set
                Me.historiesField = value
                Me.RaisePropertyChanged("Histories")
            End Set
        End Property

        ''' <summary>
        ''' With IsDeletedSpecified True and IsDeleted Nothing, the element is written as nil. With
        ''' the flag False, it is left out whatever the value. For example, IsDeleted = False with
        ''' the flag False sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        ''' Must be set to True by the caller before IsDeleted is sent. After deserialization, True
        ''' means the element was present, even if it was nil.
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
        ''' Order 9 follows Histories (8). As with CreatedBy, this nested User and LastModifiedById
        ''' (10) are stored independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property LastModifiedBy() As SFDCService.sForce.User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property LastModifiedById As String
            Get
                Return Me.lastModifiedByIdField
            End Get
            Set
                Me.lastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property

        ''' <summary>
        ''' Same value-plus-flag pattern as CreatedDate: the element is sent only when
        ''' LastModifiedDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
                Me.RaisePropertyChanged("LastModifiedDate")
            End Set
        End Property

        ''' <summary>
        ''' The paired flag for LastModifiedDate. The serializer matches it by name, and XmlIgnore
        ''' keeps it out of the XML.
        ''' </summary>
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
        ''' Nullable Date sent only when LastReferencedDateSpecified is True. When the flag is True
        ''' and the value is Nothing, it is written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property LastReferencedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastReferencedDateField
            End Get
            Set
                Me.lastReferencedDateField = value
                Me.RaisePropertyChanged("LastReferencedDate")
            End Set
        End Property

        ''' <summary>
        ''' Companion flag for LastReferencedDate. Setting the date does not change this flag.
        ''' </summary>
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

        ''' <summary>
        ''' Sent only when LastViewedDateSpecified is True. Order 13 sits between LastReferencedDate
        ''' (12) and Name (14).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property LastViewedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastViewedDateField
            End Get
            Set
                Me.lastViewedDateField = value
                Me.RaisePropertyChanged("LastViewedDate")
            End Set
        End Property

        ''' <summary>
        ''' Companion flag for LastViewedDate, found by name and excluded from the XML.
        ''' </summary>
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
        ''' A string element with no flag: null becomes a nil element, and any other value is
        ''' written as text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        ''' Notes (15) and NotesAndAttachments (16) are separate QueryResult slots. Filling one does
        ''' not populate the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property Notes() As SFDCService.sForce.QueryResult
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                Me.RaisePropertyChanged("Notes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property NotesAndAttachments() As SFDCService.sForce.QueryResult
            Get
                Return Me.notesAndAttachmentsField
            End Get
            Set
                Me.notesAndAttachmentsField = value
                Me.RaisePropertyChanged("NotesAndAttachments")
            End Set
        End Property

        ''' <summary>
        ''' PJName__c, PJNo__c and PJNo__r occupy Orders 17 to 19, in that sequence, on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property PJName__c() As String
            Get
                Return Me.pJName__cField
            End Get
            Set
                Me.pJName__cField = value
                Me.RaisePropertyChanged("PJName__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property PJNo__c() As String
            Get
                Return Me.pJNo__cField
            End Get
            Set
                Me.pJNo__cField = value
                Me.RaisePropertyChanged("PJNo__c")
            End Set
        End Property

        ''' <summary>
        ''' Typed as kittinganken__c, so the serializer expects that element's content to match that
        ''' class's XML shape when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property PJNo__r() As SFDCService.sForce.kittinganken__c
            Get
                Return Me.pJNo__rField
            End Get
            Set
                Me.pJNo__rField = value
                Me.RaisePropertyChanged("PJNo__r")
            End Set
        End Property

        ''' <summary>
        ''' ProcessInstances (20) and ProcessSteps (21) are independent QueryResult holders with the
        ''' same nil-when-null behaviour as the other collection properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property ProcessInstances() As SFDCService.sForce.QueryResult
            Get
                Return Me.processInstancesField
            End Get
            Set
                Me.processInstancesField = value
                Me.RaisePropertyChanged("ProcessInstances")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property ProcessSteps() As SFDCService.sForce.QueryResult
            Get
                Return Me.processStepsField
            End Get
            Set
                Me.processStepsField = value
                Me.RaisePropertyChanged("ProcessSteps")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when SystemModstampSpecified is True. Its value is never derived from
        ''' CreatedDate or LastModifiedDate here.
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

        ''' <summary>
        ''' Companion flag for SystemModstamp. XmlSerializer sets it to True when the element is
        ''' read.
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
        ''' A single nested object of type UserRecordAccess at Order 23. Null is written as a nil
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property UserRecordAccess() As SFDCService.sForce.UserRecordAccess
            Get
                Return Me.userRecordAccessField
            End Get
            Set
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property

        ''' <summary>
        ''' A QueryResult of related records at Order 24, the last of the non-numeric relationship
        ''' slots before the Double values begin.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property iPadkitingmanagement__r() As SFDCService.sForce.QueryResult
            Get
                Return Me.iPadkitingmanagement__rField
            End Get
            Set
                Me.iPadkitingmanagement__rField = value
                Me.RaisePropertyChanged("iPadkitingmanagement__r")
            End Set
        End Property

        ''' <summary>
        ''' For example, setting jyuryoudaisu__c to 40 while jyuryoudaisu__cSpecified remains False
        ''' sends no element, so the value does not leave the object. Setting the flag to True
        ''' writes 40 as an xs:double.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property jyuryoudaisu__c() As System.Nullable(Of Double)
            Get
                Return Me.jyuryoudaisu__cField
            End Get
            Set
                Me.jyuryoudaisu__cField = value
                Me.RaisePropertyChanged("jyuryoudaisu__c")
            End Set
        End Property

        ''' <summary>
        ''' Must be set alongside jyuryoudaisu__c to send it. It is independent of
        ''' jyuryoudaisu_hidden__cSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property jyuryoudaisu__cSpecified() As Boolean
            Get
                Return Me.jyuryoudaisu__cFieldSpecified
            End Get
            Set
                Me.jyuryoudaisu__cFieldSpecified = value
                Me.RaisePropertyChanged("jyuryoudaisu__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Stored separately from jyuryoudaisu__c. Writing one never copies into or recalculates
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property jyuryoudaisu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.jyuryoudaisu_hidden__cField
            End Get
            Set
                Me.jyuryoudaisu_hidden__cField = value
                Me.RaisePropertyChanged("jyuryoudaisu_hidden__c")
            End Set
        End Property

        ''' <summary>
        ''' Controls only jyuryoudaisu_hidden__c. Its True/False state is unrelated to the visible
        ''' counterpart's flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property jyuryoudaisu_hidden__cSpecified() As Boolean
            Get
                Return Me.jyuryoudaisu_hidden__cFieldSpecified
            End Get
            Set
                Me.jyuryoudaisu_hidden__cFieldSpecified = value
                Me.RaisePropertyChanged("jyuryoudaisu_hidden__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same value-plus-flag pattern: the number is written only while kakunindaisu__cSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property kakunindaisu__c() As System.Nullable(Of Double)
            Get
                Return Me.kakunindaisu__cField
            End Get
            Set
                Me.kakunindaisu__cField = value
                Me.RaisePropertyChanged("kakunindaisu__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kakunindaisu__cSpecified() As Boolean
            Get
                Return Me.kakunindaisu__cFieldSpecified
            End Get
            Set
                Me.kakunindaisu__cFieldSpecified = value
                Me.RaisePropertyChanged("kakunindaisu__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Independent of kakunindaisu__c. Order 28 places it directly after that property (27).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property kakunindaisu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.kakunindaisu_hidden__cField
            End Get
            Set
                Me.kakunindaisu_hidden__cField = value
                Me.RaisePropertyChanged("kakunindaisu_hidden__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kakunindaisu_hidden__cSpecified() As Boolean
            Get
                Return Me.kakunindaisu_hidden__cFieldSpecified
            End Get
            Set
                Me.kakunindaisu_hidden__cFieldSpecified = value
                Me.RaisePropertyChanged("kakunindaisu_hidden__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Although used as a number, it is held as Double with no rounding. A value such as 3.5 is
        ''' accepted and sent as 3.5. It appears only when lotNo__cSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property lotNo__c() As System.Nullable(Of Double)
            Get
                Return Me.lotNo__cField
            End Get
            Set
                Me.lotNo__cField = value
                Me.RaisePropertyChanged("lotNo__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lotNo__cSpecified() As Boolean
            Get
                Return Me.lotNo__cFieldSpecified
            End Get
            Set
                Me.lotNo__cFieldSpecified = value
                Me.RaisePropertyChanged("lotNo__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A string with no Specified flag. An empty string produces an empty element, while
        ''' Nothing produces a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property lot_ExternalID__c() As String
            Get
                Return Me.lot_ExternalID__cField
            End Get
            Set
                Me.lot_ExternalID__cField = value
                Me.RaisePropertyChanged("lot_ExternalID__c")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when nouhinDaisuJisseki__cSpecified is True. It is not computed from any other
        ''' count in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property nouhinDaisuJisseki__c() As System.Nullable(Of Double)
            Get
                Return Me.nouhinDaisuJisseki__cField
            End Get
            Set
                Me.nouhinDaisuJisseki__cField = value
                Me.RaisePropertyChanged("nouhinDaisuJisseki__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nouhinDaisuJisseki__cSpecified() As Boolean
            Get
                Return Me.nouhinDaisuJisseki__cFieldSpecified
            End Get
            Set
                Me.nouhinDaisuJisseki__cFieldSpecified = value
                Me.RaisePropertyChanged("nouhinDaisuJisseki__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Kept separately from nouhinDaisuJisseki__c, with its own flag and Order 32.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property nouhinDaisuJisseki_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.nouhinDaisuJisseki_hidden__cField
            End Get
            Set
                Me.nouhinDaisuJisseki_hidden__cField = value
                Me.RaisePropertyChanged("nouhinDaisuJisseki_hidden__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nouhinDaisuJisseki_hidden__cSpecified() As Boolean
            Get
                Return Me.nouhinDaisuJisseki_hidden__cFieldSpecified
            End Get
            Set
                Me.nouhinDaisuJisseki_hidden__cFieldSpecified = value
                Me.RaisePropertyChanged("nouhinDaisuJisseki_hidden__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when nouhinDaisuYotei__cSpecified is True. It is at Order 33, just before the
        ''' date-only element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property nouhinDaisuYotei__c() As System.Nullable(Of Double)
            Get
                Return Me.nouhinDaisuYotei__cField
            End Get
            Set
                Me.nouhinDaisuYotei__cField = value
                Me.RaisePropertyChanged("nouhinDaisuYotei__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nouhinDaisuYotei__cSpecified() As Boolean
            Get
                Return Me.nouhinDaisuYotei__cFieldSpecified
            End Get
            Set
                Me.nouhinDaisuYotei__cFieldSpecified = value
                Me.RaisePropertyChanged("nouhinDaisuYotei__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' DataType "date" makes XmlSerializer write only the calendar day, with the time of day
        ''' dropped, and read plain date text back into a Date at midnight. A value with a time set
        ''' therefore loses that time on a round trip. It is sent only when
        ''' nouhinYoteibi__cSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=34)>  _
        Public Property nouhinYoteibi__c() As System.Nullable(Of Date)
            Get
                Return Me.nouhinYoteibi__cField
            End Get
            Set
                Me.nouhinYoteibi__cField = value
                Me.RaisePropertyChanged("nouhinYoteibi__c")
            End Set
        End Property

        ''' <summary>
        ''' Companion flag for the date-only element. Without it set to True, the date is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nouhinYoteibi__cSpecified() As Boolean
            Get
                Return Me.nouhinYoteibi__cFieldSpecified
            End Get
            Set
                Me.nouhinYoteibi__cFieldSpecified = value
                Me.RaisePropertyChanged("nouhinYoteibi__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the other counts: written only while sagyotyudaisu__cSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property sagyotyudaisu__c() As System.Nullable(Of Double)
            Get
                Return Me.sagyotyudaisu__cField
            End Get
            Set
                Me.sagyotyudaisu__cField = value
                Me.RaisePropertyChanged("sagyotyudaisu__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sagyotyudaisu__cSpecified() As Boolean
            Get
                Return Me.sagyotyudaisu__cFieldSpecified
            End Get
            Set
                Me.sagyotyudaisu__cFieldSpecified = value
                Me.RaisePropertyChanged("sagyotyudaisu__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Independent _hidden__c counterpart at Order 36, with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property sagyotyudaisu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.sagyotyudaisu_hidden__cField
            End Get
            Set
                Me.sagyotyudaisu_hidden__cField = value
                Me.RaisePropertyChanged("sagyotyudaisu_hidden__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sagyotyudaisu_hidden__cSpecified() As Boolean
            Get
                Return Me.sagyotyudaisu_hidden__cFieldSpecified
            End Get
            Set
                Me.sagyotyudaisu_hidden__cFieldSpecified = value
                Me.RaisePropertyChanged("sagyotyudaisu_hidden__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when setteidaisu__cSpecified is True. A value of 0 with the flag True is
        ''' written as 0, not dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property setteidaisu__c() As System.Nullable(Of Double)
            Get
                Return Me.setteidaisu__cField
            End Get
            Set
                Me.setteidaisu__cField = value
                Me.RaisePropertyChanged("setteidaisu__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property setteidaisu__cSpecified() As Boolean
            Get
                Return Me.setteidaisu__cFieldSpecified
            End Get
            Set
                Me.setteidaisu__cFieldSpecified = value
                Me.RaisePropertyChanged("setteidaisu__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Separate from setteidaisu__c. Neither setter touches the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property setteidaisu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.setteidaisu_hidden__cField
            End Get
            Set
                Me.setteidaisu_hidden__cField = value
                Me.RaisePropertyChanged("setteidaisu_hidden__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property setteidaisu_hidden__cSpecified() As Boolean
            Get
                Return Me.setteidaisu_hidden__cFieldSpecified
            End Get
            Set
                Me.setteidaisu_hidden__cFieldSpecified = value
                Me.RaisePropertyChanged("setteidaisu_hidden__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when siwakedaisu__cSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
        Public Property siwakedaisu__c() As System.Nullable(Of Double)
            Get
                Return Me.siwakedaisu__cField
            End Get
            Set
                Me.siwakedaisu__cField = value
                Me.RaisePropertyChanged("siwakedaisu__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property siwakedaisu__cSpecified() As Boolean
            Get
                Return Me.siwakedaisu__cFieldSpecified
            End Get
            Set
                Me.siwakedaisu__cFieldSpecified = value
                Me.RaisePropertyChanged("siwakedaisu__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' _hidden__c counterpart at Order 40, independent of siwakedaisu__c.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property siwakedaisu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.siwakedaisu_hidden__cField
            End Get
            Set
                Me.siwakedaisu_hidden__cField = value
                Me.RaisePropertyChanged("siwakedaisu_hidden__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property siwakedaisu_hidden__cSpecified() As Boolean
            Get
                Return Me.siwakedaisu_hidden__cFieldSpecified
            End Get
            Set
                Me.siwakedaisu_hidden__cFieldSpecified = value
                Me.RaisePropertyChanged("siwakedaisu_hidden__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when syukkadaisu__cSpecified is True. At Order 41, it is the second-to-last
        ''' element of Lot__c.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
        Public Property syukkadaisu__c() As System.Nullable(Of Double)
            Get
                Return Me.syukkadaisu__cField
            End Get
            Set
                Me.syukkadaisu__cField = value
                Me.RaisePropertyChanged("syukkadaisu__c")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property syukkadaisu__cSpecified() As Boolean
            Get
                Return Me.syukkadaisu__cFieldSpecified
            End Get
            Set
                Me.syukkadaisu__cFieldSpecified = value
                Me.RaisePropertyChanged("syukkadaisu__cSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 42 makes this the final element Lot__c writes. A new property added after it would
        ''' need Order 43 or higher to follow it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
        Public Property syukkadaisu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.syukkadaisu_hidden__cField
            End Get
            Set
                Me.syukkadaisu_hidden__cField = value
                Me.RaisePropertyChanged("syukkadaisu_hidden__c")
            End Set
        End Property

        ''' <summary>
        ''' The last flag of the class. Like the others, the serializer pairs it with
        ''' syukkadaisu_hidden__c purely by name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property syukkadaisu_hidden__cSpecified() As Boolean
            Get
                Return Me.syukkadaisu_hidden__cFieldSpecified
            End Get
            Set
                Me.syukkadaisu_hidden__cFieldSpecified = value
                Me.RaisePropertyChanged("syukkadaisu_hidden__cSpecified")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Serialization setup matches Lot__c: same namespace, and every element carries an Order, so
    ''' new members need one too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class LoginIp
        Inherits SFDCService.sForce.sObject

        ''' <summary>
        ''' Two strings (challenge method and source IP), two Nullable values each with a Specified
        ''' flag, and a nested User paired with a string key.
        ''' </summary>
        Private challengeMethodField As String

        Private challengeSentDateField As System.Nullable(Of Date)

        Private challengeSentDateFieldSpecified As Boolean

        Private createdDateField As System.Nullable(Of Date)

        Private createdDateFieldSpecified As Boolean

        ''' <summary>
        ''' Three-state flag: True, False, or Nothing when absent. It is sent only when
        ''' isAuthenticatedFieldSpecified is True.
        ''' </summary>
        Private isAuthenticatedField As System.Nullable(Of Boolean)

        Private isAuthenticatedFieldSpecified As Boolean

        ''' <summary>
        ''' Stored as received. No parsing or format checking of the address text happens here.
        ''' </summary>
        Private sourceIpField As String

        ''' <summary>
        ''' usersField holds the nested User and usersIdField its string key. Setting one leaves the
        ''' other untouched.
        ''' </summary>
        Private usersField As SFDCService.sForce.User

        Private usersIdField As String

        ''' <summary>
        ''' Order restarts at 0 in this class, so LoginIp's numbering is independent of Lot__c's.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ChallengeMethod() As String
            Get
                Return Me.challengeMethodField
            End Get
            Set
                Me.challengeMethodField = value
                Me.RaisePropertyChanged("ChallengeMethod")
            End Set
        End Property

        ''' <summary>
        ''' A full date-time element, written only when ChallengeSentDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ChallengeSentDate() As System.Nullable(Of Date)
            Get
                Return Me.challengeSentDateField
            End Get
            Set
                Me.challengeSentDateField = value
                Me.RaisePropertyChanged("ChallengeSentDate")
            End Set
        End Property

        ''' <summary>
        ''' Companion flag for ChallengeSentDate. XmlSerializer sets it to True when reading the
        ''' element and checks it when writing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChallengeSentDateSpecified() As Boolean
            Get
                Return Me.challengeSentDateFieldSpecified
            End Get
            Set
                Me.challengeSentDateFieldSpecified = value
                Me.RaisePropertyChanged("ChallengeSentDateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Lot__c.CreatedDate. This class has its own field and flag, unconnected
        ''' to the other class.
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
        ''' With IsAuthenticatedSpecified True and the value Nothing, a nil element is written. With
        ''' the flag False, nothing is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property IsAuthenticated() As System.Nullable(Of Boolean)
            Get
                Return Me.isAuthenticatedField
            End Get
            Set
                Me.isAuthenticatedField = value
                Me.RaisePropertyChanged("IsAuthenticated")
            End Set
        End Property

        ''' <summary>
        ''' Must be set together with IsAuthenticated for the value to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsAuthenticatedSpecified() As Boolean
            Get
                Return Me.isAuthenticatedFieldSpecified
            End Get
            Set
                Me.isAuthenticatedFieldSpecified = value
                Me.RaisePropertyChanged("IsAuthenticatedSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Null produces a nil element at Order 4, and any other string is written as text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property SourceIp() As String
            Get
                Return Me.sourceIpField
            End Get
            Set
                Me.sourceIpField = value
                Me.RaisePropertyChanged("SourceIp")
            End Set
        End Property

        ''' <summary>
        ''' A nested User at Order 5. It is followed at Order 6 by the matching string key, which is
        ''' not kept in agreement with this object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property Users() As SFDCService.sForce.User
            Get
                Return Me.usersField
            End Get
            Set
                Me.usersField = value
                Me.RaisePropertyChanged("Users")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property UsersId() As String
            Get
                Return Me.usersIdField
            End Get
            Set
                Me.usersIdField = value
                ' As in every setter here, the notification follows the store, so listeners read
                ' the new UsersId.
                Me.RaisePropertyChanged("UsersId")
            End Set
        End Property
    End Class
End Namespace
