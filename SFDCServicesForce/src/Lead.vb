' Holds one lead record as a data object that XmlSerializer writes to and reads from the service's
' SOAP XML, and that reports every assignment through the inherited RaisePropertyChanged. Each
' public property wraps one private field: the getter returns it, and the setter stores the new
' value and then raises a notification carrying the property's name as a literal string. The 15
' Nullable value-typed members each come with a Boolean Specified property, so code building a
' Lead must set both the value and its flag before that value reaches the wire. Elements run in
' alphabetical order of property name, and since no ElementName is given each element takes its
' property's name, so renaming a property renames its element. No constructor is declared, so
' XmlSerializer creates instances through the implicit parameterless one while reading.
Option Strict On
Option Explicit On



''' <summary>
''' Lead as it travels to and from the web service as XML. Its elements are qualified by the
''' urn:sobject.enterprise.soap.sforce.com namespace, so changing that string stops them
''' matching the service's schema. Members inherited from sObject come first on the wire, then
''' the 75 elements here in Order 0 to 74. DebuggerStepThrough makes the debugger step over
''' every accessor below, so to stop inside one you need a breakpoint in it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Lead
    Inherits sObject
    
    ''' <summary>
    ''' None of these backing fields is initialised. A new Lead therefore has every reference
    ''' member Nothing and every Specified flag False. That matters on the wire: each Nothing
    ''' reference is written as an explicit nil element, while every value type gated by a False
    ''' flag is left out entirely.
    ''' </summary>
    Private acceptedEventRelationsField As QueryResult
    
    ''' <summary>
    ''' Runtime serialisation, which the SerializableAttribute on the class allows, copies private
    ''' fields such as this one directly. On that path no setter runs and no change notification is
    ''' raised. XML reading differs: it assigns through the public setters.
    ''' </summary>
    Private activityHistoriesField As QueryResult
    
    ''' <summary>
    ''' The type name address differs from the property Address only in letter case. Visual Basic
    ''' ignores case, so both spell the same identifier, and context decides which is meant: here
    ''' the As clause names the type.
    ''' </summary>
    Private addressField As address
    
    ''' <summary>
    ''' A Double keeps roughly 15 to 17 significant digits. A revenue such as 12345678901234567.89
    ''' therefore cannot be held exactly; it is stored, written and read back as the nearest Double,
    ''' with the cents and the last digits rounded away.
    ''' </summary>
    Private annualRevenueField As System.Nullable(Of Double)
    
    ''' <summary>
    ''' Each Nullable value type has a Boolean partner like this one. The partner, not the
    ''' value, decides whether the element is written.
    ''' </summary>
    Private annualRevenueFieldSpecified As Boolean
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    ''' <summary>
    ''' Holds a whole Campaign object rather than an identifier. This class has no separate
    ''' CampaignId member, so a campaign reference can only be carried as this nested element.
    ''' </summary>
    Private campaignField As Campaign
    
    Private campaignMembersField As QueryResult
    
    Private cityField As String
    
    Private combinedAttachmentsField As QueryResult
    
    Private companyField As String
    
    Private convertedAccountField As Account
    
    Private convertedAccountIdField As String
    
    Private convertedContactField As Contact
    
    Private convertedContactIdField As String
    
    Private convertedDateField As System.Nullable(Of Date)
    
    Private convertedDateFieldSpecified As Boolean
    
    Private convertedOpportunityField As Opportunity
    
    Private convertedOpportunityIdField As String
    
    Private countryField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private declinedEventRelationsField As QueryResult
    
    Private descriptionField As String
    
    Private emailField As String
    
    Private emailBouncedDateField As System.Nullable(Of Date)
    
    Private emailBouncedDateFieldSpecified As Boolean
    
    Private emailBouncedReasonField As String
    
    Private emailStatusesField As QueryResult
    
    Private eventRelationsField As QueryResult
    
    Private eventsField As QueryResult
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    Private firstNameField As String
    
    Private historiesField As QueryResult
    
    Private industryField As String
    
    Private isConvertedField As System.Nullable(Of Boolean)
    
    Private isConvertedFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isUnreadByOwnerField As System.Nullable(Of Boolean)
    
    Private isUnreadByOwnerFieldSpecified As Boolean
    
    Private jigsawContactIdField As String
    
    Private lastActivityDateField As System.Nullable(Of Date)
    
    Private lastActivityDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastNameField As String
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' No range check is made anywhere in this class. A value such as 123.4, outside the usual -90
    ''' to 90 range for a latitude, is stored and written unchanged.
    ''' </summary>
    Private latitudeField As System.Nullable(Of Double)
    
    Private latitudeFieldSpecified As Boolean
    
    Private leadSourceField As String
    
    Private longitudeField As System.Nullable(Of Double)
    
    Private longitudeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The only field typed as Lead itself. When it is not Nothing, the serializer writes the
    ''' nested Lead in full, with its own 75 elements. Each further level of MasterRecord therefore
    ''' adds another complete Lead element inside the previous one.
    ''' </summary>
    Private masterRecordField As Lead
    
    Private masterRecordIdField As String
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private numberOfEmployeesField As System.Nullable(Of Integer)
    
    Private numberOfEmployeesFieldSpecified As Boolean
    
    Private openActivitiesField As QueryResult
    
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private phoneField As String
    
    Private photoUrlField As String
    
    Private postalCodeField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private ratingField As String
    
    Private salutationField As String
    
    Private sharesField As QueryResult
    
    Private stateField As String
    
    Private statusField As String
    
    Private streetField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private tasksField As QueryResult
    
    Private titleField As String
    
    Private undecidedEventRelationsField As QueryResult
    
    ''' <summary>
    ''' Field, property and type all share the name UserRecordAccess. In the As clause the name
    ''' always means the type.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    Private websiteField As String
    
    ''' <summary>
    ''' Order fixes the element's position in the XML sequence. Here AcceptedEventRelations is
    ''' 0, so it follows the inherited sObject members. Every serialised member in the class
    ''' must carry a distinct Order. A duplicate, or a serialised member with none, makes
    ''' XmlSerializer fail when it is built for this type. IsNullable:=true means a Nothing
    ''' value goes out as an element marked xsi:nil="true" rather than being omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AcceptedEventRelations() As QueryResult
        Get
            Return Me.acceptedEventRelationsField
        End Get
        Set
            ' The field is stored before the notification is raised, so a listener that reads
            ' the property back sees the new value. There is no equality check: assigning the
            ' same value again still raises the event.
            Me.acceptedEventRelationsField = value
            Me.RaisePropertyChanged("AcceptedEventRelations")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer fills this property through its setter while reading a response. The
    ''' notification below therefore fires during deserialisation as well as when caller code
    ''' assigns the property, once for each element read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            Return Me.activityHistoriesField
        End Get
        Set
            Me.activityHistoriesField = value
            ' The name is passed as a literal string. If the property is renamed and this string
            ' is not, notifications keep carrying the old name while the element on the wire takes
            ' the new one.
            Me.RaisePropertyChanged("ActivityHistories")
        End Set
    End Property
    
    ''' <summary>
    ''' The compound Address and the flat Street, City, State, PostalCode, Country, Latitude and
    ''' Longitude members are separate fields. Setting one never updates the others, and all of
    ''' them are written independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property Address() As address
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
            Me.RaisePropertyChanged("Address")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting only this value is not enough to send it. AnnualRevenueSpecified must also be
    ''' True, or the element is left out whatever the value is. With the flag True and the value
    ''' Nothing, a nil element is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property AnnualRevenue() As System.Nullable(Of Double)
        Get
            Return Me.annualRevenueField
        End Get
        Set
            Me.annualRevenueField = value
            Me.RaisePropertyChanged("AnnualRevenue")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag itself off the wire. XmlSerializer still uses it, linking it
    ''' to AnnualRevenue only through the "Specified" name suffix, so renaming either property
    ''' breaks the pairing. On reading, the serializer sets it True when the element is present.
    ''' This raises its own notification name, so a listener watching "AnnualRevenue" is not
    ''' told when only the flag changes.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AnnualRevenueSpecified() As Boolean
        Get
            Return Me.annualRevenueFieldSpecified
        End Get
        Set
            Me.annualRevenueFieldSpecified = value
            Me.RaisePropertyChanged("AnnualRevenueSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    ''' <summary>
    ''' Attachments, AttachedContentDocuments, CombinedAttachments, Notes and NotesAndAttachments
    ''' are five independent QueryResult fields. None is derived from, merged into or checked
    ''' against another, so each is written exactly as it was set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    ''' <summary>
    ''' The property and its type share the name Campaign. The As clause names the type, while an
    ''' unqualified Campaign read in this class's code reaches the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Campaign() As Campaign
        Get
            Return Me.campaignField
        End Get
        Set
            Me.campaignField = value
            Me.RaisePropertyChanged("Campaign")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CampaignMembers() As QueryResult
        Get
            Return Me.campaignMembersField
        End Get
        Set
            Me.campaignMembersField = value
            Me.RaisePropertyChanged("CampaignMembers")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing and an empty string go out differently. Nothing becomes a nil element. An empty
    ''' string becomes an empty element such as &lt;City /&gt;, which reads back as an empty string
    ''' rather than Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
            Me.RaisePropertyChanged("City")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter takes any text without checking length or content. This class sets no limit, so
    ''' an overlong or blank company is stored and written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
            Me.RaisePropertyChanged("Company")
        End Set
    End Property
    
    ''' <summary>
    ''' ConvertedAccount and ConvertedAccountId are separate fields. Assigning one leaves the
    ''' other unchanged, and both are serialised if set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property ConvertedAccount() As Account
        Get
            Return Me.convertedAccountField
        End Get
        Set
            Me.convertedAccountField = value
            Me.RaisePropertyChanged("ConvertedAccount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property ConvertedAccountId() As String
        Get
            Return Me.convertedAccountIdField
        End Get
        Set
            Me.convertedAccountIdField = value
            Me.RaisePropertyChanged("ConvertedAccountId")
        End Set
    End Property
    
    ''' <summary>
    ''' Pairs with ConvertedContactId in the same way that ConvertedAccount pairs with
    ''' ConvertedAccountId. The object and the identifier are separate fields that never update each
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property ConvertedContact() As Contact
        Get
            Return Me.convertedContactField
        End Get
        Set
            Me.convertedContactField = value
            Me.RaisePropertyChanged("ConvertedContact")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property ConvertedContactId() As String
        Get
            Return Me.convertedContactIdField
        End Get
        Set
            Me.convertedContactIdField = value
            Me.RaisePropertyChanged("ConvertedContactId")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes this as xs:date, so only the day is sent. For example, a value
    ''' carrying a 14:30 time goes out as the date alone, and reads back with a midnight time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=15)>  _
    Public Property ConvertedDate() As System.Nullable(Of Date)
        Get
            Return Me.convertedDateField
        End Get
        Set
            Me.convertedDateField = value
            Me.RaisePropertyChanged("ConvertedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' As with the other Specified flags, ConvertedDate is only written when this is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ConvertedDateSpecified() As Boolean
        Get
            Return Me.convertedDateFieldSpecified
        End Get
        Set
            Me.convertedDateFieldSpecified = value
            Me.RaisePropertyChanged("ConvertedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The third converted-record pair, with ConvertedOpportunityId. Setting the object here does
    ''' not fill the identifier, and a mismatched pair is written just as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property ConvertedOpportunity() As Opportunity
        Get
            Return Me.convertedOpportunityField
        End Get
        Set
            Me.convertedOpportunityField = value
            Me.RaisePropertyChanged("ConvertedOpportunity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property ConvertedOpportunityId() As String
        Get
            Return Me.convertedOpportunityIdField
        End Get
        Set
            Me.convertedOpportunityIdField = value
            Me.RaisePropertyChanged("ConvertedOpportunityId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
            Me.RaisePropertyChanged("Country")
        End Set
    End Property
    
    ''' <summary>
    ''' Carries a full User object. CreatedById beside it is a separate String, and nothing in this
    ''' class keeps the two in step; both appear in the XML when set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    ''' With no DataType, this Date is written as xs:dateTime, keeping the time part. That
    ''' differs from ConvertedDate and LastActivityDate, which drop it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' The Kind of the stored Date decides the zone part written as xs:dateTime. A Utc
            ' value gets a trailing Z, a Local value gets the machine's offset, and an Unspecified
            ' value gets no zone at all. Mixing kinds across leads therefore produces timestamps
            ' with differing zone markers.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property DeclinedEventRelations() As QueryResult
        Get
            Return Me.declinedEventRelationsField
        End Get
        Set
            Me.declinedEventRelationsField = value
            Me.RaisePropertyChanged("DeclinedEventRelations")
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer escapes markup characters in string content. A description containing
    ''' &lt;b&gt; is written as &amp;lt;b&amp;gt; and reads back as the same &lt;b&gt; text, so
    ''' callers must not escape it themselves or it is escaped twice.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
    ''' Held as plain text with no format check. A value lacking an @ sign is stored and written
    ''' exactly like a valid address.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
            Me.RaisePropertyChanged("Email")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xs:dateTime, and only when EmailBouncedDateSpecified is True. On a Lead just read
    ''' from XML, a False flag means the response held no EmailBouncedDate element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property EmailBouncedDate() As System.Nullable(Of Date)
        Get
            Return Me.emailBouncedDateField
        End Get
        Set
            Me.emailBouncedDateField = value
            Me.RaisePropertyChanged("EmailBouncedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Reading an element marked xsi:nil still sets this flag True while EmailBouncedDate stays
    ''' Nothing. The pair of flag and value is the only way to tell a nil element from an absent
    ''' one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EmailBouncedDateSpecified() As Boolean
        Get
            Return Me.emailBouncedDateFieldSpecified
        End Get
        Set
            Me.emailBouncedDateFieldSpecified = value
            Me.RaisePropertyChanged("EmailBouncedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Set independently of EmailBouncedDate. A reason can be written with no date, or a date with
    ''' no reason; nothing here links them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property EmailBouncedReason() As String
        Get
            Return Me.emailBouncedReasonField
        End Get
        Set
            Me.emailBouncedReasonField = value
            Me.RaisePropertyChanged("EmailBouncedReason")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property EmailStatuses() As QueryResult
        Get
            Return Me.emailStatusesField
        End Get
        Set
            Me.emailStatusesField = value
            Me.RaisePropertyChanged("EmailStatuses")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property EventRelations() As QueryResult
        Get
            Return Me.eventRelationsField
        End Get
        Set
            Me.eventRelationsField = value
            Me.RaisePropertyChanged("EventRelations")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
            Me.RaisePropertyChanged("Events")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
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
    ''' FirstName, LastName, Salutation and Name are four separate fields. No setter in this class
    ''' builds Name from the parts or splits it back, so changing FirstName leaves Name as it was,
    ''' and all four are written as set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
            Me.RaisePropertyChanged("FirstName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property Industry() As String
        Get
            Return Me.industryField
        End Get
        Set
            Me.industryField = value
            Me.RaisePropertyChanged("Industry")
        End Set
    End Property
    
    ''' <summary>
    ''' Together with IsConvertedSpecified, this gives three wire states. A False flag omits the
    ''' element. A True flag with Nothing sends nil. A True flag with a value sends true or
    ''' false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property IsConverted() As System.Nullable(Of Boolean)
        Get
            Return Me.isConvertedField
        End Get
        Set
            Me.isConvertedField = value
            Me.RaisePropertyChanged("IsConverted")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsConvertedSpecified() As Boolean
        Get
            Return Me.isConvertedFieldSpecified
        End Get
        Set
            Me.isConvertedFieldSpecified = value
            Me.RaisePropertyChanged("IsConvertedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' With IsDeletedSpecified True, IsDeleted False writes false rather than omitting the element.
    ''' On reading, xs:boolean also accepts 1 and 0, which arrive here as True and False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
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
    ''' Nothing with the flag True is a third state, distinct from False. Reading
    ''' IsUnreadByOwner.Value when no value is held throws InvalidOperationException.
    ''' GetValueOrDefault returns False in that case instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property IsUnreadByOwner() As System.Nullable(Of Boolean)
        Get
            Return Me.isUnreadByOwnerField
        End Get
        Set
            Me.isUnreadByOwnerField = value
            Me.RaisePropertyChanged("IsUnreadByOwner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsUnreadByOwnerSpecified() As Boolean
        Get
            Return Me.isUnreadByOwnerFieldSpecified
        End Get
        Set
            Me.isUnreadByOwnerFieldSpecified = value
            Me.RaisePropertyChanged("IsUnreadByOwnerSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property JigsawContactId() As String
        Get
            Return Me.jigsawContactIdField
        End Get
        Set
            Me.jigsawContactIdField = value
            Me.RaisePropertyChanged("JigsawContactId")
        End Set
    End Property
    
    ''' <summary>
    ''' Like ConvertedDate, this is sent as xs:date, so any time part is lost in both
    ''' directions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=39)>  _
    Public Property LastActivityDate() As System.Nullable(Of Date)
        Get
            Return Me.lastActivityDateField
        End Get
        Set
            Me.lastActivityDateField = value
            Me.RaisePropertyChanged("LastActivityDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastActivityDateSpecified() As Boolean
        Get
            Return Me.lastActivityDateFieldSpecified
        End Get
        Set
            Me.lastActivityDateFieldSpecified = value
            Me.RaisePropertyChanged("LastActivityDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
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
    ''' Written as xs:dateTime. On reading, a value carrying a numeric offset is converted to local
    ''' time and marked Local, while one ending in Z comes back as Utc. The Kind after a round trip
    ''' can therefore differ from the Kind that was sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
            Me.RaisePropertyChanged("LastName")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this without LastReferencedDateSpecified leaves it out of the request. On a Lead
    ''' that was read and is being sent back, clearing the flag stops the value read from being
    ''' written again.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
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
    
    ''' <summary>
    ''' HasValue on this property and LastViewedDateSpecified answer different questions. HasValue
    ''' says whether a date is held. The flag says whether the element is written, or was present
    ''' when read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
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
    ''' Latitude and Longitude each have their own Specified flag. Setting one flag does not
    ''' send the other coordinate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property Latitude() As System.Nullable(Of Double)
        Get
            Return Me.latitudeField
        End Get
        Set
            Me.latitudeField = value
            Me.RaisePropertyChanged("Latitude")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LatitudeSpecified() As Boolean
        Get
            Return Me.latitudeFieldSpecified
        End Get
        Set
            Me.latitudeFieldSpecified = value
            Me.RaisePropertyChanged("LatitudeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' LeadSource, Industry, Rating, Status and Salutation are plain Strings. No list of allowed
    ''' values is checked in this class, so any text is stored and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property LeadSource() As String
        Get
            Return Me.leadSourceField
        End Get
        Set
            Me.leadSourceField = value
            Me.RaisePropertyChanged("LeadSource")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property Longitude() As System.Nullable(Of Double)
        Get
            Return Me.longitudeField
        End Get
        Set
            Me.longitudeField = value
            Me.RaisePropertyChanged("Longitude")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LongitudeSpecified() As Boolean
        Get
            Return Me.longitudeFieldSpecified
        End Get
        Set
            Me.longitudeFieldSpecified = value
            Me.RaisePropertyChanged("LongitudeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The type refers back to Lead, so a nested lead can carry its own MasterRecord. If an
    ''' object graph points back to a lead already being written, for example a lead whose
    ''' MasterRecord is itself, XmlSerializer detects the circular reference and the write
    ''' fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property MasterRecord() As Lead
        Get
            Return Me.masterRecordField
        End Get
        Set
            Me.masterRecordField = value
            Me.RaisePropertyChanged("MasterRecord")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain String next to MasterRecord. Setting MasterRecord to a Lead does not fill this
    ''' identifier, and both are written if set, even when they disagree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property MasterRecordId() As String
        Get
            Return Me.masterRecordIdField
        End Get
        Set
            Me.masterRecordIdField = value
            Me.RaisePropertyChanged("MasterRecordId")
        End Set
    End Property
    
    ''' <summary>
    ''' This String property and the type named Name used by Owner below are unrelated, despite
    ''' sharing the identifier.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a 32-bit Integer. An incoming value outside the Integer range makes
    ''' deserialisation of the whole record fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
    Public Property NumberOfEmployees() As System.Nullable(Of Integer)
        Get
            Return Me.numberOfEmployeesField
        End Get
        Set
            Me.numberOfEmployeesField = value
            Me.RaisePropertyChanged("NumberOfEmployees")
        End Set
    End Property
    
    ''' <summary>
    ''' Only an Integer value reaches the wire. Reading 2147483647 succeeds, while 2147483648
    ''' overflows the Integer range and fails the whole read, as noted on NumberOfEmployees.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberOfEmployeesSpecified() As Boolean
        Get
            Return Me.numberOfEmployeesFieldSpecified
        End Get
        Set
            Me.numberOfEmployeesFieldSpecified = value
            Me.RaisePropertyChanged("NumberOfEmployeesSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
            Me.RaisePropertyChanged("OpenActivities")
        End Set
    End Property
    
    ''' <summary>
    ''' Owner is typed as Name, not String, while OwnerId holds the identifier as a separate
    ''' field. Neither updates the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given; the setter neither formats nor validates. Letters, spaces or punctuation in
    ''' a phone number are written unchanged, with XML-special characters escaped by the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
            Me.RaisePropertyChanged("Phone")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as a String, not a Uri, so no parsing happens here. A malformed or relative value is
    ''' stored and written exactly as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
    Public Property PhotoUrl() As String
        Get
            Return Me.photoUrlField
        End Get
        Set
            Me.photoUrlField = value
            Me.RaisePropertyChanged("PhotoUrl")
        End Set
    End Property
    
    ''' <summary>
    ''' A String, so a code such as 0123 keeps its leading zero. A numeric type would read it as
    ''' 123.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set
            Me.postalCodeField = value
            Me.RaisePropertyChanged("PostalCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=62)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
    Public Property Rating() As String
        Get
            Return Me.ratingField
        End Get
        Set
            Me.ratingField = value
            Me.RaisePropertyChanged("Rating")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
    Public Property Salutation() As String
        Get
            Return Me.salutationField
        End Get
        Set
            Me.salutationField = value
            Me.RaisePropertyChanged("Salutation")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
    Public Property Shares() As QueryResult
        Get
            Return Me.sharesField
        End Get
        Set
            Me.sharesField = value
            Me.RaisePropertyChanged("Shares")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
            Me.RaisePropertyChanged("State")
        End Set
    End Property
    
    ''' <summary>
    ''' Status is free text and is unrelated to IsConverted. Setting either one leaves the other as
    ''' it was, so the two can disagree on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
    Public Property Street() As String
        Get
            Return Me.streetField
        End Get
        Set
            Me.streetField = value
            Me.RaisePropertyChanged("Street")
        End Set
    End Property
    
    ''' <summary>
    ''' Like CreatedDate, this is xs:dateTime and only written when SystemModstampSpecified is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
    Public Property Tasks() As QueryResult
        Get
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
            Me.RaisePropertyChanged("Tasks")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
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
    ''' One of three separate event-relation lists, with AcceptedEventRelations and
    ''' DeclinedEventRelations, beside the general EventRelations. Each is its own field, and none
    ''' is computed from the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
    Public Property UndecidedEventRelations() As QueryResult
        Get
            Return Me.undecidedEventRelationsField
        End Get
        Set
            Me.undecidedEventRelationsField = value
            Me.RaisePropertyChanged("UndecidedEventRelations")
        End Set
    End Property
    
    ''' <summary>
    ''' In the As clause UserRecordAccess names the type, while Me.UserRecordAccess in this class's
    ''' code reads the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=73)>  _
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
    ''' The last element in the sequence, at Order 74. A member added after it needs a new,
    ''' unused Order value to keep the sequence valid.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=74)>  _
    Public Property Website() As String
        Get
            Return Me.websiteField
        End Get
        Set
            ' A new member following this pattern must change three names together: the backing
            ' field, the property, and the literal passed to RaisePropertyChanged. A value-typed
            ' member also needs its own Specified property and field.
            Me.websiteField = value
            Me.RaisePropertyChanged("Website")
        End Set
    End Property
End Class
