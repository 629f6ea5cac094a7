' Holds one contact record as a plain data object that XmlSerializer converts to and from elements
' of the XML type named by the XmlType attribute below. Each value sits in a private backing field
' behind a property. The getter returns the field. The setter stores the new value and then calls
' RaisePropertyChanged with the property's own name. The Order values 0 through 88 on the
' XmlElement attributes fix the sequence in which elements are written. Every nullable date,
' Boolean or Double has a companion XmlIgnore'd Specified flag that decides whether its element is
' emitted at all, and no setter here changes those flags, so callers must set them alongside the
' values.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Contact
    Inherits sObject
    
    ''' <summary>
    ''' Each backing field holds exactly what its setter last stored, with no validation or
    ''' normalisation. Until a setter runs or the serializer fills it, a reference-typed field such
    ''' as this QueryResult is Nothing, and the getter hands that Nothing straight back to callers.
    ''' </summary>
    Private acceptedEventRelationsField As QueryResult
    
    ''' <summary>
    ''' The related Account object and the AccountId string below are stored separately. Assigning
    ''' one never updates the other, so code that changes the link must set whichever of the two the
    ''' receiving side reads, or both.
    ''' </summary>
    Private accountField As Account
    
    Private accountContactRolesField As QueryResult
    
    ''' <summary>
    ''' A string with no format check. Nothing and an empty string serialize differently: with
    ''' IsNullable true, Nothing becomes an element marked xsi:nil="true", while an empty string
    ''' becomes an empty element.
    ''' </summary>
    Private accountIdField As String
    
    Private activityHistoriesField As QueryResult
    
    Private assetsField As QueryResult
    
    Private assistantNameField As String
    
    Private assistantPhoneField As String
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    ''' <summary>
    ''' Nullable date paired with birthdateFieldSpecified. The value alone does not decide
    ''' serialization: the flag must also be True, or the element is left out even when a date is
    ''' present here.
    ''' </summary>
    Private birthdateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts as False like any Boolean field, so a freshly constructed Contact writes no Birthdate
    ''' element until a caller sets BirthdateSpecified to True.
    ''' </summary>
    Private birthdateFieldSpecified As Boolean
    
    Private campaignMembersField As QueryResult
    
    Private caseContactRolesField As QueryResult
    
    Private casesField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private contractContactRolesField As QueryResult
    
    Private contractsSignedField As QueryResult
    
    ''' <summary>
    ''' CreatedBy and CreatedById are separate storage; nothing here keeps the User object's
    ''' identity and the id string in step.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Unlike birthdateField, this date carries no DataType override, so the serializer treats it
    ''' as a full date-and-time value rather than a calendar date.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private declinedEventRelationsField As QueryResult
    
    Private departmentField As String
    
    Private descriptionField As String
    
    Private emailField As String
    
    Private emailBouncedDateField As System.Nullable(Of Date)
    
    Private emailBouncedDateFieldSpecified As Boolean
    
    Private emailBouncedReasonField As String
    
    Private emailStatusesField As QueryResult
    
    Private eventRelationsField As QueryResult
    
    Private eventsField As QueryResult
    
    Private faxField As String
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    ''' <summary>
    ''' First and last name are stored apart from nameField. Setting either one never rebuilds Name,
    ''' and setting Name never splits it back into the parts.
    ''' </summary>
    Private firstNameField As String
    
    Private historiesField As QueryResult
    
    Private homePhoneField As String
    
    ''' <summary>
    ''' Tri-state Boolean. Nothing, True and False are all distinct values, and whether any of them
    ''' is written depends on isDeletedFieldSpecified.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isEmailBouncedField As System.Nullable(Of Boolean)
    
    Private isEmailBouncedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string with no check on content or length; it is written under the same
    ''' nil-versus-empty rule as the other string fields.
    ''' </summary>
    Private jigsawContactIdField As String
    
    Private lastActivityDateField As System.Nullable(Of Date)
    
    Private lastActivityDateFieldSpecified As Boolean
    
    Private lastCURequestDateField As System.Nullable(Of Date)
    
    Private lastCURequestDateFieldSpecified As Boolean
    
    Private lastCUUpdateDateField As System.Nullable(Of Date)
    
    Private lastCUUpdateDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastNameField As String
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private leadSourceField As String
    
    ''' <summary>
    ''' The structured address object is held independently of the separate mailing city, country,
    ''' postal code, state, street and coordinate fields that follow. Changing a part leaves this
    ''' object untouched, and the reverse is also true.
    ''' </summary>
    Private mailingAddressField As address
    
    Private mailingCityField As String
    
    Private mailingCountryField As String
    
    ''' <summary>
    ''' Latitude and longitude each have their own Specified flag. A caller can therefore emit one
    ''' coordinate without the other, so both flags need setting when a full coordinate pair is
    ''' intended.
    ''' </summary>
    Private mailingLatitudeField As System.Nullable(Of Double)
    
    Private mailingLatitudeFieldSpecified As Boolean
    
    Private mailingLongitudeField As System.Nullable(Of Double)
    
    Private mailingLongitudeFieldSpecified As Boolean
    
    Private mailingPostalCodeField As String
    
    Private mailingStateField As String
    
    Private mailingStreetField As String
    
    ''' <summary>
    ''' Typed as Contact itself, so a Contact can nest further Contacts through this field and
    ''' reportsToField.
    ''' </summary>
    Private masterRecordField As Contact
    
    Private masterRecordIdField As String
    
    Private mobilePhoneField As String
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private openActivitiesField As QueryResult
    
    Private opportunitiesField As QueryResult
    
    Private opportunityContactRolesField As QueryResult
    
    Private otherAddressField As address
    
    Private otherCityField As String
    
    Private otherCountryField As String
    
    Private otherLatitudeField As System.Nullable(Of Double)
    
    Private otherLatitudeFieldSpecified As Boolean
    
    Private otherLongitudeField As System.Nullable(Of Double)
    
    Private otherLongitudeFieldSpecified As Boolean
    
    Private otherPhoneField As String
    
    Private otherPostalCodeField As String
    
    Private otherStateField As String
    
    Private otherStreetField As String
    
    Private ownerField As User
    
    Private ownerIdField As String
    
    Private phoneField As String
    
    Private photoUrlField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' A second self-typed link, stored independently of reportsToIdField in the same way as the
    ''' other object and id pairs.
    ''' </summary>
    Private reportsToField As Contact
    
    Private reportsToIdField As String
    
    Private salutationField As String
    
    Private sharesField As QueryResult
    
    ''' <summary>
    ''' Nullable date-and-time paired with systemModstampFieldSpecified, following the same
    ''' omit-unless-specified rule as the other nullable fields.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private tasksField As QueryResult
    
    Private titleField As String
    
    Private undecidedEventRelationsField As QueryResult
    
    ''' <summary>
    ''' Backs the property with the highest Order value, 88, so its element is written last among
    ''' this class's own elements.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AcceptedEventRelations() As QueryResult
        Get
            ' The getter does no work beyond returning the field. Reading a property never raises
            ' a notification and never marks a Specified flag.
            Return Me.acceptedEventRelationsField
        End Get
        Set
            ' The value is stored before the notification below is raised. Because of that order,
            ' a PropertyChanged listener that reads the property back already sees the new value.
            Me.acceptedEventRelationsField = value
            ' Raised on every assignment, including one that repeats the current value, since no
            ' equality check comes first. The string passed must match the property name exactly,
            ' or listeners bound by name will miss the change.
            Me.RaisePropertyChanged("AcceptedEventRelations")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Account() As Account
        Get
            ' Returns whatever Account object was assigned or deserialized. It can be Nothing even
            ' when AccountId holds a value, because the two are filled independently.
            Return Me.accountField
        End Get
        Set
            ' Only the object reference is replaced here. AccountId keeps its previous string, so
            ' a caller switching accounts by object must update the id separately if the id is
            ' what gets sent.
            Me.accountField = value
            Me.RaisePropertyChanged("Account")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property AccountContactRoles() As QueryResult
        Get
            Return Me.accountContactRolesField
        End Get
        Set
            Me.accountContactRolesField = value
            Me.RaisePropertyChanged("AccountContactRoles")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property AccountId() As String
        Get
            ' Returned as stored. An element that arrived as xsi:nil deserializes to Nothing here,
            ' not to an empty string.
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
            Me.RaisePropertyChanged("AccountId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            Return Me.activityHistoriesField
        End Get
        Set
            Me.activityHistoriesField = value
            Me.RaisePropertyChanged("ActivityHistories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Assets() As QueryResult
        Get
            ' Returns the nested QueryResult as a whole. Nothing here loads or refreshes its
            ' contents; it only holds what was assigned or read from XML.
            Return Me.assetsField
        End Get
        Set
            Me.assetsField = value
            Me.RaisePropertyChanged("Assets")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property AssistantName() As String
        Get
            ' Plain string getter with no trimming; whitespace stored by the setter is returned
            ' and serialized unchanged.
            Return Me.assistantNameField
        End Get
        Set
            Me.assistantNameField = value
            Me.RaisePropertyChanged("AssistantName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property AssistantPhone() As String
        Get
            Return Me.assistantPhoneField
        End Get
        Set
            Me.assistantPhoneField = value
            Me.RaisePropertyChanged("AssistantPhone")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=10)>  _
    Public Property Birthdate() As System.Nullable(Of Date)
        Get
            ' Birthdate is written with XML DataType "date", so only the calendar day is emitted.
            ' A value holding a time of day, such as the 17th at 14:30, goes out as just the 17th,
            ' and the time is dropped.
            Return Me.birthdateField
        End Get
        Set
            ' Setting a date here does not set BirthdateSpecified. Assigning a date while the flag
            ' stays False sends nothing, so both assignments are needed.
            Me.birthdateField = value
            Me.RaisePropertyChanged("Birthdate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BirthdateSpecified() As Boolean
        Get
            ' During deserialization XmlSerializer sets this flag to True when a Birthdate element
            ' is present in the input. A False here after a read therefore means the element was
            ' absent, not that it was nil.
            Return Me.birthdateFieldSpecified
        End Get
        Set
            ' Clearing the flag suppresses the element without touching birthdateField. The stored
            ' date survives and reappears in output once the flag is set True again.
            Me.birthdateFieldSpecified = value
            ' Specified flags go through the same notification path as data values, so a binding
            ' watching BirthdateSpecified sees toggles as well.
            Me.RaisePropertyChanged("BirthdateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property CampaignMembers() As QueryResult
        Get
            ' One of many QueryResult-typed properties. Each is written as a nested element, or as
            ' xsi:nil when it is Nothing.
            Return Me.campaignMembersField
        End Get
        Set
            Me.campaignMembersField = value
            Me.RaisePropertyChanged("CampaignMembers")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property CaseContactRoles() As QueryResult
        Get
            Return Me.caseContactRolesField
        End Get
        Set
            Me.caseContactRolesField = value
            Me.RaisePropertyChanged("CaseContactRoles")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Cases() As QueryResult
        Get
            Return Me.casesField
        End Get
        Set
            Me.casesField = value
            Me.RaisePropertyChanged("Cases")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property ContractContactRoles() As QueryResult
        Get
            Return Me.contractContactRolesField
        End Get
        Set
            Me.contractContactRolesField = value
            Me.RaisePropertyChanged("ContractContactRoles")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property ContractsSigned() As QueryResult
        Get
            Return Me.contractsSignedField
        End Get
        Set
            Me.contractsSignedField = value
            Me.RaisePropertyChanged("ContractsSigned")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property CreatedBy() As User
        Get
            ' Returns the User object only; the CreatedById string is read through its own
            ' property.
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' No DataType is given, so the full date and time is kept when this value is
            ' serialized, unlike Birthdate and LastActivityDate.
            Return Me.createdDateField
        End Get
        Set
            ' The value is stored as given, with no conversion between local and universal time,
            ' so any time-zone handling is left to the serializer and the caller.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' Same pattern as BirthdateSpecified: it must be True for CreatedDate to appear in the
            ' output.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property DeclinedEventRelations() As QueryResult
        Get
            Return Me.declinedEventRelationsField
        End Get
        Set
            Me.declinedEventRelationsField = value
            Me.RaisePropertyChanged("DeclinedEventRelations")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property Department() As String
        Get
            Return Me.departmentField
        End Get
        Set
            Me.departmentField = value
            Me.RaisePropertyChanged("Department")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property Email() As String
        Get
            ' The address text is stored without any syntax check; validation, if any, must happen
            ' in the calling code.
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
            Me.RaisePropertyChanged("Email")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property EmailBouncedDate() As System.Nullable(Of Date)
        Get
            ' Nullable date-and-time. Its element is emitted only when EmailBouncedDateSpecified
            ' is True.
            Return Me.emailBouncedDateField
        End Get
        Set
            Me.emailBouncedDateField = value
            Me.RaisePropertyChanged("EmailBouncedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EmailBouncedDateSpecified() As Boolean
        Get
            Return Me.emailBouncedDateFieldSpecified
        End Get
        Set
            ' Set this to True together with assigning EmailBouncedDate. Setting only one of the
            ' two either sends nothing or sends an xsi:nil element.
            Me.emailBouncedDateFieldSpecified = value
            Me.RaisePropertyChanged("EmailBouncedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property EmailBouncedReason() As String
        Get
            ' Independent of EmailBouncedDate and IsEmailBounced; nothing here makes the three
            ' fields agree.
            Return Me.emailBouncedReasonField
        End Get
        Set
            Me.emailBouncedReasonField = value
            Me.RaisePropertyChanged("EmailBouncedReason")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property EmailStatuses() As QueryResult
        Get
            Return Me.emailStatusesField
        End Get
        Set
            Me.emailStatusesField = value
            Me.RaisePropertyChanged("EmailStatuses")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property EventRelations() As QueryResult
        Get
            Return Me.eventRelationsField
        End Get
        Set
            Me.eventRelationsField = value
            Me.RaisePropertyChanged("EventRelations")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
            Me.RaisePropertyChanged("Events")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
            Me.RaisePropertyChanged("Fax")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property FirstName() As String
        Get
            ' Returns the stored first name only. Name is not derived from it in this class.
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
            Me.RaisePropertyChanged("FirstName")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property HomePhone() As String
        Get
            Return Me.homePhoneField
        End Get
        Set
            Me.homePhoneField = value
            Me.RaisePropertyChanged("HomePhone")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            ' Serialization cases for this value, given IsNullable true. With IsDeletedSpecified
            ' False, no element is written. With it True and the value Nothing, an xsi:nil element
            ' is written. With it True and the value True, the element text is "true".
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
            ' Controls only whether IsDeleted is emitted; the stored Boolean is untouched by
            ' changing this flag.
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property IsEmailBounced() As System.Nullable(Of Boolean)
        Get
            ' Tri-state like IsDeleted and governed by IsEmailBouncedSpecified in the same way.
            Return Me.isEmailBouncedField
        End Get
        Set
            Me.isEmailBouncedField = value
            Me.RaisePropertyChanged("IsEmailBounced")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsEmailBouncedSpecified() As Boolean
        Get
            Return Me.isEmailBouncedFieldSpecified
        End Get
        Set
            Me.isEmailBouncedFieldSpecified = value
            Me.RaisePropertyChanged("IsEmailBouncedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property JigsawContactId() As String
        Get
            Return Me.jigsawContactIdField
        End Get
        Set
            Me.jigsawContactIdField = value
            Me.RaisePropertyChanged("JigsawContactId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=38)>  _
    Public Property LastActivityDate() As System.Nullable(Of Date)
        Get
            ' The second property here that uses DataType "date", so like Birthdate it is
            ' serialized as a day with no time component.
            Return Me.lastActivityDateField
        End Get
        Set
            ' Assigning a time of day is accepted but is lost on serialization, because of the
            ' date-only DataType.
            Me.lastActivityDateField = value
            Me.RaisePropertyChanged("LastActivityDate")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property LastCURequestDate() As System.Nullable(Of Date)
        Get
            ' Full date-and-time value with its own Specified flag, unlike the date-only
            ' LastActivityDate above.
            Return Me.lastCURequestDateField
        End Get
        Set
            Me.lastCURequestDateField = value
            Me.RaisePropertyChanged("LastCURequestDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastCURequestDateSpecified() As Boolean
        Get
            Return Me.lastCURequestDateFieldSpecified
        End Get
        Set
            Me.lastCURequestDateFieldSpecified = value
            Me.RaisePropertyChanged("LastCURequestDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property LastCUUpdateDate() As System.Nullable(Of Date)
        Get
            ' Same pattern again: the value is ignored for output unless LastCUUpdateDateSpecified
            ' is True.
            Return Me.lastCUUpdateDateField
        End Get
        Set
            Me.lastCUUpdateDateField = value
            Me.RaisePropertyChanged("LastCUUpdateDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastCUUpdateDateSpecified() As Boolean
        Get
            Return Me.lastCUUpdateDateFieldSpecified
        End Get
        Set
            Me.lastCUUpdateDateFieldSpecified = value
            Me.RaisePropertyChanged("LastCUUpdateDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property LastModifiedBy() As User
        Get
            ' Object form of the last modifier, held separately from LastModifiedById.
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            ' Full date-and-time; whether it is written depends on LastModifiedDateSpecified, not
            ' on whether a value is present.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property LastName() As String
        Get
            ' Stored independently of Name and FirstName, as with the other name parts.
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
            Me.RaisePropertyChanged("LastName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            ' Nullable date-and-time paired with LastReferencedDateSpecified, following the same
            ' omit-unless-specified rule.
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
            Me.RaisePropertyChanged("LastReferencedDate")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            ' Nullable date-and-time paired with LastViewedDateSpecified.
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
            Me.RaisePropertyChanged("LastViewedDate")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property LeadSource() As String
        Get
            ' Plain string with no check against any list of allowed values.
            Return Me.leadSourceField
        End Get
        Set
            Me.leadSourceField = value
            Me.RaisePropertyChanged("LeadSource")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property MailingAddress() As address
        Get
            ' Returns the structured address object, which may disagree with the separate
            ' MailingCity, MailingStreet and related parts when they were set independently.
            Return Me.mailingAddressField
        End Get
        Set
            ' Replacing the address object leaves the mailing part fields and the coordinates as
            ' they were.
            Me.mailingAddressField = value
            Me.RaisePropertyChanged("MailingAddress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property MailingCity() As String
        Get
            ' Setting a city here does not update MailingAddress.
            Return Me.mailingCityField
        End Get
        Set
            Me.mailingCityField = value
            Me.RaisePropertyChanged("MailingCity")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property MailingCountry() As String
        Get
            Return Me.mailingCountryField
        End Get
        Set
            Me.mailingCountryField = value
            Me.RaisePropertyChanged("MailingCountry")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property MailingLatitude() As System.Nullable(Of Double)
        Get
            ' A Double, so it keeps the full binary precision given. Any rounding to a fixed
            ' number of decimal places is up to the caller.
            Return Me.mailingLatitudeField
        End Get
        Set
            Me.mailingLatitudeField = value
            Me.RaisePropertyChanged("MailingLatitude")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MailingLatitudeSpecified() As Boolean
        Get
            ' Must be True for MailingLatitude to be written; it is set separately from
            ' MailingLongitudeSpecified.
            Return Me.mailingLatitudeFieldSpecified
        End Get
        Set
            Me.mailingLatitudeFieldSpecified = value
            Me.RaisePropertyChanged("MailingLatitudeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property MailingLongitude() As System.Nullable(Of Double)
        Get
            Return Me.mailingLongitudeField
        End Get
        Set
            Me.mailingLongitudeField = value
            Me.RaisePropertyChanged("MailingLongitude")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MailingLongitudeSpecified() As Boolean
        Get
            ' Flag for the longitude half of the mailing coordinate pair. Leaving it False while
            ' MailingLatitudeSpecified is True writes a latitude with no longitude.
            Return Me.mailingLongitudeFieldSpecified
        End Get
        Set
            Me.mailingLongitudeFieldSpecified = value
            Me.RaisePropertyChanged("MailingLongitudeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
    Public Property MailingPostalCode() As String
        Get
            Return Me.mailingPostalCodeField
        End Get
        Set
            Me.mailingPostalCodeField = value
            Me.RaisePropertyChanged("MailingPostalCode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
    Public Property MailingState() As String
        Get
            Return Me.mailingStateField
        End Get
        Set
            Me.mailingStateField = value
            Me.RaisePropertyChanged("MailingState")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
    Public Property MailingStreet() As String
        Get
            Return Me.mailingStreetField
        End Get
        Set
            Me.mailingStreetField = value
            Me.RaisePropertyChanged("MailingStreet")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
    Public Property MasterRecord() As Contact
        Get
            ' The returned Contact can have its own MasterRecord or ReportsTo set. XmlSerializer
            ' walks these links while writing and fails on a circular reference, so any chain must
            ' end in Nothing.
            Return Me.masterRecordField
        End Get
        Set
            ' Stored without comparison to MasterRecordId; the object and the id can refer to
            ' different records if set inconsistently.
            Me.masterRecordField = value
            Me.RaisePropertyChanged("MasterRecord")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
    Public Property MasterRecordId() As String
        Get
            Return Me.masterRecordIdField
        End Get
        Set
            Me.masterRecordIdField = value
            Me.RaisePropertyChanged("MasterRecordId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
    Public Property MobilePhone() As String
        Get
            Return Me.mobilePhoneField
        End Get
        Set
            Me.mobilePhoneField = value
            Me.RaisePropertyChanged("MobilePhone")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
    Public Property Name() As String
        Get
            ' Name is stored independently of the name parts. Assigning FirstName, LastName or
            ' Salutation does not change this value.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=62)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
            Me.RaisePropertyChanged("OpenActivities")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
    Public Property Opportunities() As QueryResult
        Get
            Return Me.opportunitiesField
        End Get
        Set
            Me.opportunitiesField = value
            Me.RaisePropertyChanged("Opportunities")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
    Public Property OpportunityContactRoles() As QueryResult
        Get
            Return Me.opportunityContactRolesField
        End Get
        Set
            Me.opportunityContactRolesField = value
            Me.RaisePropertyChanged("OpportunityContactRoles")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
    Public Property OtherAddress() As address
        Get
            ' Second structured address, kept apart from the OtherCity, OtherStreet and related
            ' fields in the same way as MailingAddress.
            Return Me.otherAddressField
        End Get
        Set
            Me.otherAddressField = value
            Me.RaisePropertyChanged("OtherAddress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
    Public Property OtherCity() As String
        Get
            Return Me.otherCityField
        End Get
        Set
            Me.otherCityField = value
            Me.RaisePropertyChanged("OtherCity")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
    Public Property OtherCountry() As String
        Get
            Return Me.otherCountryField
        End Get
        Set
            Me.otherCountryField = value
            Me.RaisePropertyChanged("OtherCountry")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
    Public Property OtherLatitude() As System.Nullable(Of Double)
        Get
            ' Latitude of the other address, with its own OtherLatitudeSpecified flag.
            Return Me.otherLatitudeField
        End Get
        Set
            Me.otherLatitudeField = value
            Me.RaisePropertyChanged("OtherLatitude")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OtherLatitudeSpecified() As Boolean
        Get
            Return Me.otherLatitudeFieldSpecified
        End Get
        Set
            Me.otherLatitudeFieldSpecified = value
            Me.RaisePropertyChanged("OtherLatitudeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
    Public Property OtherLongitude() As System.Nullable(Of Double)
        Get
            Return Me.otherLongitudeField
        End Get
        Set
            Me.otherLongitudeField = value
            Me.RaisePropertyChanged("OtherLongitude")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OtherLongitudeSpecified() As Boolean
        Get
            ' Flag for OtherLongitude. Like every Specified property here it carries XmlIgnore, so
            ' it never appears as an element itself.
            Return Me.otherLongitudeFieldSpecified
        End Get
        Set
            Me.otherLongitudeFieldSpecified = value
            Me.RaisePropertyChanged("OtherLongitudeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
    Public Property OtherPhone() As String
        Get
            Return Me.otherPhoneField
        End Get
        Set
            Me.otherPhoneField = value
            Me.RaisePropertyChanged("OtherPhone")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
    Public Property OtherPostalCode() As String
        Get
            Return Me.otherPostalCodeField
        End Get
        Set
            Me.otherPostalCodeField = value
            Me.RaisePropertyChanged("OtherPostalCode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
    Public Property OtherState() As String
        Get
            Return Me.otherStateField
        End Get
        Set
            Me.otherStateField = value
            Me.RaisePropertyChanged("OtherState")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=73)>  _
    Public Property OtherStreet() As String
        Get
            Return Me.otherStreetField
        End Get
        Set
            Me.otherStreetField = value
            Me.RaisePropertyChanged("OtherStreet")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=74)>  _
    Public Property Owner() As User
        Get
            ' User object for the owner, held separately from OwnerId; reassigning one leaves the
            ' other unchanged.
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=75)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=76)>  _
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
            Me.RaisePropertyChanged("Phone")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=77)>  _
    Public Property PhotoUrl() As String
        Get
            ' The value is kept as an opaque string; nothing here parses or checks it.
            Return Me.photoUrlField
        End Get
        Set
            Me.photoUrlField = value
            Me.RaisePropertyChanged("PhotoUrl")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=78)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=79)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=80)>  _
    Public Property ReportsTo() As Contact
        Get
            ' Self-typed Contact link. Pointing it at this same instance, or at a chain that leads
            ' back here, makes serialization fail with a circular reference.
            Return Me.reportsToField
        End Get
        Set
            Me.reportsToField = value
            Me.RaisePropertyChanged("ReportsTo")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=81)>  _
    Public Property ReportsToId() As String
        Get
            ' Id string for the ReportsTo link, stored independently of the Contact object above.
            Return Me.reportsToIdField
        End Get
        Set
            Me.reportsToIdField = value
            Me.RaisePropertyChanged("ReportsToId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=82)>  _
    Public Property Salutation() As String
        Get
            Return Me.salutationField
        End Get
        Set
            Me.salutationField = value
            Me.RaisePropertyChanged("Salutation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=83)>  _
    Public Property Shares() As QueryResult
        Get
            Return Me.sharesField
        End Get
        Set
            Me.sharesField = value
            Me.RaisePropertyChanged("Shares")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=84)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Full date-and-time, emitted only when SystemModstampSpecified is True.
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
            ' Setting the flag with no value assigned writes an xsi:nil element, because the
            ' nullable field is still Nothing.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=85)>  _
    Public Property Tasks() As QueryResult
        Get
            ' Nested QueryResult handled like the other related-record lists: written whole when
            ' present, and written as nil when Nothing.
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
            Me.RaisePropertyChanged("Tasks")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=86)>  _
    Public Property Title() As String
        Get
            ' Plain string stored and returned as given.
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=87)>  _
    Public Property UndecidedEventRelations() As QueryResult
        Get
            Return Me.undecidedEventRelationsField
        End Get
        Set
            Me.undecidedEventRelationsField = value
            Me.RaisePropertyChanged("UndecidedEventRelations")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=88)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' Last element in this class's sequence. A property added after it needs an Order
            ' value above 88 so the written element order stays as intended.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            ' Notification follows the assignment, as in every setter here, so listeners always
            ' observe the stored reference.
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
End Class
