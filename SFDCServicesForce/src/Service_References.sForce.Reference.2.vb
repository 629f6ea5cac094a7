' Declares the User record type that XmlSerializer reads and writes as elements in the
' urn:sobject.enterprise.soap.sforce.com namespace, extending sObject with 145 ordered element
' properties (Order 0 to 144). Each property wraps one private backing field: a read returns the
' field untouched, and a write stores the value and then calls the inherited RaisePropertyChanged
' with the property's own name. Every Nullable Boolean, Date or Double member is paired with an
' XmlIgnore'd Specified flag, and the serializer writes such a value only when its flag is True,
' so callers must set both. String and object-valued members have no flag and go out as nil
' elements when Nothing.
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization


''' <summary>
''' XmlType binds this class to the schema type in the enterprise sobject namespace, so the
''' serializer uses that namespace when it reads or writes a User. DesignerCategory("code") makes
''' Visual Studio open the file in the code editor, and DebuggerStepThrough makes the debugger step
''' over these accessors. No constructor is declared, so VB supplies the public parameterless one
''' that XmlSerializer needs to create instances while reading.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class User
    Inherits sObject
    
    ''' <summary>
    ''' The backing fields follow. Each holds exactly what its property last stored; nothing in this
    ''' class validates, trims or converts, so an empty string, a malformed Id or an out-of-range
    ''' number passes straight through to the serializer.
    ''' </summary>
    Private aboutMeField As String
    
    ''' <summary>
    ''' QueryResult fields hold related record sets. They start as Nothing and stay Nothing unless a
    ''' caller or the deserializer assigns one, so code that reads them must check for Nothing
    ''' before looking inside.
    ''' </summary>
    Private acceptedEventRelationsField As QueryResult
    
    Private accountIdField As String
    
    ''' <summary>
    ''' Holds a structured address object. It is not kept in step with the separate city, state,
    ''' street, postal code, country, latitude and longitude fields, so updating one side leaves the
    ''' other unchanged.
    ''' </summary>
    Private addressField As address
    
    Private aliasField As String
    
    Private attachedContentDocumentsField As QueryResult
    
    Private callCenterIdField As String
    
    Private cityField As String
    
    Private combinedAttachmentsField As QueryResult
    
    Private communityNicknameField As String
    
    Private companyNameField As String
    
    ''' <summary>
    ''' Related Contact object, stored beside contactIdField; nothing in this class ties the object
    ''' to the Id text.
    ''' </summary>
    Private contactField As Contact
    
    Private contactIdField As String
    
    Private contractsSignedField As QueryResult
    
    Private countryField As String
    
    ''' <summary>
    ''' The User-typed fields (createdBy, lastModifiedBy, manager) let one User nest other User
    ''' objects, so a graph can be several levels deep. XmlSerializer cannot write a graph in which
    ''' an object reaches itself again, for example a User set as its own Manager.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Each Nullable field has a Boolean partner declared right after it. The partner defaults to
    ''' False, which is why an assigned value is not sent until the matching Specified property is
    ''' also set to True.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer sets this to True when an incoming document contains a CreatedDate element, so
    ''' after a read it records whether the element was present at all.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private declinedEventRelationsField As QueryResult
    
    Private defaultGroupNotificationFrequencyField As String
    
    Private delegatedApproverIdField As String
    
    Private delegatedUsersField As QueryResult
    
    Private departmentField As String
    
    Private digestFrequencyField As String
    
    Private divisionField As String
    
    Private emailField As String
    
    Private emailEncodingKeyField As String
    
    Private emailPreferencesAutoBccField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Serializable lets runtime serializers copy every field, these Specified flags included,
    ''' because XmlIgnore on the flag properties affects only XmlSerializer.
    ''' </summary>
    Private emailPreferencesAutoBccFieldSpecified As Boolean
    
    Private emailPreferencesAutoBccStayInTouchField As System.Nullable(Of Boolean)
    
    Private emailPreferencesAutoBccStayInTouchFieldSpecified As Boolean
    
    Private emailPreferencesStayInTouchReminderField As System.Nullable(Of Boolean)
    
    Private emailPreferencesStayInTouchReminderFieldSpecified As Boolean
    
    Private employeeNumberField As String
    
    Private eventRelationsField As QueryResult
    
    Private extensionField As String
    
    Private faxField As String
    
    Private federationIdentifierField As String
    
    Private feedSubscriptionsField As QueryResult
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    Private firstNameField As String
    
    ''' <summary>
    ''' Boolean? fields have three states: True, False and Nothing. Combined with the Specified
    ''' partner, the output can take four forms: omitted, nil, true or false.
    ''' </summary>
    Private forecastEnabledField As System.Nullable(Of Boolean)
    
    Private forecastEnabledFieldSpecified As Boolean
    
    Private fullPhotoUrlField As String
    
    Private groupMembershipsField As QueryResult
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private isBadgedField As System.Nullable(Of Boolean)
    
    Private isBadgedFieldSpecified As Boolean
    
    Private isPortalEnabledField As System.Nullable(Of Boolean)
    
    Private isPortalEnabledFieldSpecified As Boolean
    
    Private isPortalSelfRegisteredField As System.Nullable(Of Boolean)
    
    Private isPortalSelfRegisteredFieldSpecified As Boolean
    
    Private languageLocaleKeyField As String
    
    Private lastLoginDateField As System.Nullable(Of Date)
    
    Private lastLoginDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastNameField As String
    
    Private lastPasswordChangeDateField As System.Nullable(Of Date)
    
    Private lastPasswordChangeDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Latitude and longitude are stored as Double? with no range check, so a value such as 200.0
    ''' is accepted and serialized as given.
    ''' </summary>
    Private latitudeField As System.Nullable(Of Double)
    
    Private latitudeFieldSpecified As Boolean
    
    Private localeSidKeyField As String
    
    Private longitudeField As System.Nullable(Of Double)
    
    Private longitudeFieldSpecified As Boolean
    
    Private managedUsersField As QueryResult
    
    Private managerField As User
    
    Private managerIdField As String
    
    Private mobilePhoneField As String
    
    ''' <summary>
    ''' nameField is filled independently of firstNameField and lastNameField; no code here builds
    ''' it from them.
    ''' </summary>
    Private nameField As String
    
    Private offlinePdaTrialExpirationDateField As System.Nullable(Of Date)
    
    Private offlinePdaTrialExpirationDateFieldSpecified As Boolean
    
    Private offlineTrialExpirationDateField As System.Nullable(Of Date)
    
    Private offlineTrialExpirationDateFieldSpecified As Boolean
    
    Private ownedContentDocumentsField As QueryResult
    
    Private permissionSetAssignmentsField As QueryResult
    
    Private permissionSetLicenseAssignmentsField As QueryResult
    
    Private phoneField As String
    
    Private portalRoleField As String
    
    Private postalCodeField As String
    
    ''' <summary>
    ''' profileField and profileIdField are separate stores; nothing keeps the Profile object and
    ''' the Id text in agreement.
    ''' </summary>
    Private profileField As Profile
    
    Private profileIdField As String
    
    Private receivesAdminInfoEmailsField As System.Nullable(Of Boolean)
    
    Private receivesAdminInfoEmailsFieldSpecified As Boolean
    
    Private receivesInfoEmailsField As System.Nullable(Of Boolean)
    
    Private receivesInfoEmailsFieldSpecified As Boolean
    
    Private senderEmailField As String
    
    Private senderNameField As String
    
    Private signatureField As String
    
    Private smallPhotoUrlField As String
    
    Private stateField As String
    
    Private stayInTouchNoteField As String
    
    Private stayInTouchSignatureField As String
    
    Private stayInTouchSubjectField As String
    
    Private streetField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private timeZoneSidKeyField As String
    
    Private titleField As String
    
    Private undecidedEventRelationsField As QueryResult
    
    Private userPermissionsAvantgoUserField As System.Nullable(Of Boolean)
    
    Private userPermissionsAvantgoUserFieldSpecified As Boolean
    
    Private userPermissionsCallCenterAutoLoginField As System.Nullable(Of Boolean)
    
    Private userPermissionsCallCenterAutoLoginFieldSpecified As Boolean
    
    Private userPermissionsChatterAnswersUserField As System.Nullable(Of Boolean)
    
    Private userPermissionsChatterAnswersUserFieldSpecified As Boolean
    
    Private userPermissionsInteractionUserField As System.Nullable(Of Boolean)
    
    Private userPermissionsInteractionUserFieldSpecified As Boolean
    
    Private userPermissionsMarketingUserField As System.Nullable(Of Boolean)
    
    Private userPermissionsMarketingUserFieldSpecified As Boolean
    
    Private userPermissionsMobileUserField As System.Nullable(Of Boolean)
    
    Private userPermissionsMobileUserFieldSpecified As Boolean
    
    Private userPermissionsOfflineUserField As System.Nullable(Of Boolean)
    
    Private userPermissionsOfflineUserFieldSpecified As Boolean
    
    Private userPermissionsSFContentUserField As System.Nullable(Of Boolean)
    
    Private userPermissionsSFContentUserFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike the Boolean userPreferences fields that follow it, userPreferencesField is a
    ''' QueryResult, so it holds a related record set rather than a flag and has no Specified
    ''' partner.
    ''' </summary>
    Private userPreferencesField As QueryResult
    
    Private userPreferencesActivityRemindersPopupField As System.Nullable(Of Boolean)
    
    Private userPreferencesActivityRemindersPopupFieldSpecified As Boolean
    
    Private userPreferencesApexPagesDeveloperModeField As System.Nullable(Of Boolean)
    
    Private userPreferencesApexPagesDeveloperModeFieldSpecified As Boolean
    
    Private userPreferencesDisCommentAfterLikeEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisCommentAfterLikeEmailFieldSpecified As Boolean
    
    Private userPreferencesDisMentionsCommentEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisMentionsCommentEmailFieldSpecified As Boolean
    
    Private userPreferencesDisProfPostCommentEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisProfPostCommentEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableAllFeedsEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableAllFeedsEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableBookmarkEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableBookmarkEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableChangeCommentEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableChangeCommentEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableEndorsementEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableEndorsementEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableFileShareNotificationsForApiField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableFileShareNotificationsForApiFieldSpecified As Boolean
    
    Private userPreferencesDisableFollowersEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableFollowersEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableLaterCommentEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableLaterCommentEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableLikeEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableLikeEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableMentionsPostEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableMentionsPostEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableMessageEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableMessageEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableProfilePostEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableProfilePostEmailFieldSpecified As Boolean
    
    Private userPreferencesDisableSharePostEmailField As System.Nullable(Of Boolean)
    
    Private userPreferencesDisableSharePostEmailFieldSpecified As Boolean
    
    Private userPreferencesEnableAutoSubForFeedsField As System.Nullable(Of Boolean)
    
    Private userPreferencesEnableAutoSubForFeedsFieldSpecified As Boolean
    
    Private userPreferencesEventRemindersCheckboxDefaultField As System.Nullable(Of Boolean)
    
    Private userPreferencesEventRemindersCheckboxDefaultFieldSpecified As Boolean
    
    Private userPreferencesHideCSNDesktopTaskField As System.Nullable(Of Boolean)
    
    Private userPreferencesHideCSNDesktopTaskFieldSpecified As Boolean
    
    Private userPreferencesHideCSNGetChatterMobileTaskField As System.Nullable(Of Boolean)
    
    Private userPreferencesHideCSNGetChatterMobileTaskFieldSpecified As Boolean
    
    Private userPreferencesHideChatterOnboardingSplashField As System.Nullable(Of Boolean)
    
    Private userPreferencesHideChatterOnboardingSplashFieldSpecified As Boolean
    
    Private userPreferencesHideS1BrowserUIField As System.Nullable(Of Boolean)
    
    Private userPreferencesHideS1BrowserUIFieldSpecified As Boolean
    
    Private userPreferencesHideSecondChatterOnboardingSplashField As System.Nullable(Of Boolean)
    
    Private userPreferencesHideSecondChatterOnboardingSplashFieldSpecified As Boolean
    
    Private userPreferencesReminderSoundOffField As System.Nullable(Of Boolean)
    
    Private userPreferencesReminderSoundOffFieldSpecified As Boolean
    
    Private userPreferencesShowCityToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowCityToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesShowCityToGuestUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowCityToGuestUsersFieldSpecified As Boolean
    
    Private userPreferencesShowCountryToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowCountryToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesShowCountryToGuestUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowCountryToGuestUsersFieldSpecified As Boolean
    
    Private userPreferencesShowEmailToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowEmailToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesShowFaxToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowFaxToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesShowManagerToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowManagerToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesShowMobilePhoneToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowMobilePhoneToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesShowPostalCodeToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowPostalCodeToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesShowPostalCodeToGuestUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowPostalCodeToGuestUsersFieldSpecified As Boolean
    
    Private userPreferencesShowProfilePicToGuestUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowProfilePicToGuestUsersFieldSpecified As Boolean
    
    Private userPreferencesShowStateToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowStateToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesShowStateToGuestUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowStateToGuestUsersFieldSpecified As Boolean
    
    Private userPreferencesShowStreetAddressToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowStreetAddressToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesShowTitleToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowTitleToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesShowTitleToGuestUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowTitleToGuestUsersFieldSpecified As Boolean
    
    Private userPreferencesShowWorkPhoneToExternalUsersField As System.Nullable(Of Boolean)
    
    Private userPreferencesShowWorkPhoneToExternalUsersFieldSpecified As Boolean
    
    Private userPreferencesTaskRemindersCheckboxDefaultField As System.Nullable(Of Boolean)
    
    Private userPreferencesTaskRemindersCheckboxDefaultFieldSpecified As Boolean
    
    ''' <summary>
    ''' The field's type, UserRole, has the same name as the property declared further down; VB
    ''' resolves each use from context, so renaming either one needs checking in both places.
    ''' </summary>
    Private userRoleField As UserRole
    
    Private userRoleIdField As String
    
    Private userSitesField As QueryResult
    
    Private userTypeField As String
    
    ''' <summary>
    ''' usernameField is the last field and backs the element with the highest Order, 144, so
    ''' Username is the final element this class writes.
    ''' </summary>
    Private usernameField As String
    
    ''' <summary>
    ''' Order 0 makes AboutMe the first element this class writes. No ElementName is given, so the
    ''' element name is the property name, and renaming the property renames the element in the XML.
    ''' IsNullable true means a Nothing value is written as a nil AboutMe element rather than being
    ''' left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AboutMe() As String
        Get
            ' Returns the field as stored, with no default put in its place; on a new instance
            ' this is Nothing.
            Return Me.aboutMeField
        End Get
        Set
            ' The field is written before the notification, so a handler that reads AboutMe back
            ' during the call sees the new text.
            Me.aboutMeField = value
            ' The name is a literal string, not derived from the property, so it must be edited by
            ' hand if the property is renamed. No equality check comes first, so assigning the
            ' same text twice raises two notifications.
            Me.RaisePropertyChanged("AboutMe")
        End Set
    End Property
    
    ''' <summary>
    ''' A related record set, not a flag. When it is Nothing it still produces a nil element at
    ''' position 1, because IsNullable is true and there is no Specified switch to drop it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AcceptedEventRelations() As QueryResult
        Get
            Return Me.acceptedEventRelationsField
        End Get
        Set
            Me.acceptedEventRelationsField = value
            Me.RaisePropertyChanged("AcceptedEventRelations")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain text with no format or length enforced. Order 2 places it between
    ''' AcceptedEventRelations and Address in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property AccountId() As String
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
            Me.RaisePropertyChanged("AccountId")
        End Set
    End Property
    
    ''' <summary>
    ''' VB names ignore case, so the property Address and its type address are the same identifier,
    ''' and the compiler reads the one after As as the type. The object is independent of City,
    ''' Street and the other address strings, so keep them consistent when both are sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    ''' The brackets only escape the VB keyword Alias and are not part of the name, so the XML
    ''' element is plain Alias.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property [Alias]() As String
        Get
            Return Me.aliasField
        End Get
        Set
            Me.aliasField = value
            ' Passes "Alias" without brackets, matching the element name the serializer uses.
            Me.RaisePropertyChanged("Alias")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 5. Nothing here limits how many records the set carries or follows any paging; it is
    ''' simply whatever QueryResult the caller or the reader placed here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    ''' Text Id with no link to UserPermissionsCallCenterAutoLogin; setting one does not change the
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CallCenterId() As String
        Get
            Return Me.callCenterIdField
        End Get
        Set
            Me.callCenterIdField = value
            Me.RaisePropertyChanged("CallCenterId")
        End Set
    End Property
    
    ''' <summary>
    ''' City, Country, PostalCode, State and Street are written as separate elements at Orders 7,
    ''' 14, 70, 79 and 83, not as a group, so other elements fall between them in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
            Me.RaisePropertyChanged("City")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other QueryResult members, this writes a nil element at its Order when it is
    ''' Nothing. A new User with only Username set therefore still writes a nil element for every
    ''' unset String and object member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' No uniqueness check is made here; two User objects may hold the same nickname and both will
    ''' serialize.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property CommunityNickname() As String
        Get
            Return Me.communityNicknameField
        End Get
        Set
            Me.communityNicknameField = value
            Me.RaisePropertyChanged("CommunityNickname")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text, stored and sent as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property CompanyName() As String
        Get
            Return Me.companyNameField
        End Get
        Set
            Me.companyNameField = value
            Me.RaisePropertyChanged("CompanyName")
        End Set
    End Property
    
    ''' <summary>
    ''' The property and its type share the name Contact. Assigning a Contact object does not fill
    ''' ContactId, and setting ContactId does not fill this; if the two name different records, both
    ''' go out as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Contact() As Contact
        Get
            Return Me.contactField
        End Get
        Set
            Me.contactField = value
            Me.RaisePropertyChanged("Contact")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 12, directly after Contact. This setter is the only place the field changes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property ContactId() As String
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
            Me.RaisePropertyChanged("ContactId")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 13. Like the other related sets, it is Nothing until assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property ContractsSigned() As QueryResult
        Get
            Return Me.contractsSignedField
        End Get
        Set
            Me.contractsSignedField = value
            Me.RaisePropertyChanged("ContractsSigned")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored apart from the Address object's own data, so a country set here is not reflected
    ''' there.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
    ''' Nests another full User, whose own CreatedBy can nest yet another, so the element tree is as
    ''' deep as the caller built it. The serializer walks it recursively, and a chain that loops
    ''' back, such as a user whose CreatedBy is itself, cannot be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain Id text that is independent of the CreatedBy object at Order 15.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
    ''' Worked case: assigning a date to CreatedDate while CreatedDateSpecified stays False produces
    ''' no CreatedDate element at all. Setting CreatedDateSpecified to True writes the date, and
    ''' CreatedDate = Nothing with the flag True writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it by its name, CreatedDate
    ''' plus Specified, so renaming either property without the other silently breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Setting the flag does not touch createdDateField. A True flag with a Nothing value
            ' produces a nil element, not an omitted one.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Declined, Undecided (Order 87), Accepted (Order 1) and EventRelations (Order 31) are four
    ''' independent sets; nothing here checks that a record appears in only one of them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    ''' Kept as free text rather than an enumeration, so any string is accepted here and serialized
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property DefaultGroupNotificationFrequency() As String
        Get
            Return Me.defaultGroupNotificationFrequencyField
        End Get
        Set
            Me.defaultGroupNotificationFrequencyField = value
            Me.RaisePropertyChanged("DefaultGroupNotificationFrequency")
        End Set
    End Property
    
    ''' <summary>
    ''' Text Id with no object counterpart in this class, unlike Manager and ManagerId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property DelegatedApproverId() As String
        Get
            Return Me.delegatedApproverIdField
        End Get
        Set
            Me.delegatedApproverIdField = value
            Me.RaisePropertyChanged("DelegatedApproverId")
        End Set
    End Property
    
    ''' <summary>
    ''' Related set at Order 21; it is independent of DelegatedApproverId at Order 20.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property DelegatedUsers() As QueryResult
        Get
            Return Me.delegatedUsersField
        End Get
        Set
            Me.delegatedUsersField = value
            Me.RaisePropertyChanged("DelegatedUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Department, Division (Order 24) and Title (Order 86) are independent strings; none is
    ''' derived from another.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property Department() As String
        Get
            Return Me.departmentField
        End Get
        Set
            Me.departmentField = value
            Me.RaisePropertyChanged("Department")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text, like DefaultGroupNotificationFrequency; no allowed values are checked here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property DigestFrequency() As String
        Get
            Return Me.digestFrequencyField
        End Get
        Set
            Me.digestFrequencyField = value
            Me.RaisePropertyChanged("DigestFrequency")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and sent as given; Nothing becomes a nil element at Order 24.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property Division() As String
        Get
            Return Me.divisionField
        End Get
        Set
            Me.divisionField = value
            Me.RaisePropertyChanged("Division")
        End Set
    End Property
    
    ''' <summary>
    ''' No address format check is made. Email and SenderEmail (Order 75) are separate, and setting
    ''' one leaves the other unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
    ''' Free text key; the serializer sends whatever string is stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property EmailEncodingKey() As String
        Get
            Return Me.emailEncodingKeyField
        End Get
        Set
            Me.emailEncodingKeyField = value
            Me.RaisePropertyChanged("EmailEncodingKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case: EmailPreferencesAutoBcc = True with EmailPreferencesAutoBccSpecified = True
    ''' writes the element with the value true at Order 27. Leaving the flag False drops the element
    ''' even though the value is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property EmailPreferencesAutoBcc() As System.Nullable(Of Boolean)
        Get
            Return Me.emailPreferencesAutoBccField
        End Get
        Set
            Me.emailPreferencesAutoBccField = value
            Me.RaisePropertyChanged("EmailPreferencesAutoBcc")
        End Set
    End Property
    
    ''' <summary>
    ''' Paired by name with EmailPreferencesAutoBcc. It has no Order, because ignored members take
    ''' no part in element ordering.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EmailPreferencesAutoBccSpecified() As Boolean
        Get
            Return Me.emailPreferencesAutoBccFieldSpecified
        End Get
        Set
            Me.emailPreferencesAutoBccFieldSpecified = value
            Me.RaisePropertyChanged("EmailPreferencesAutoBccSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean? with its own flag; its value is independent of EmailPreferencesAutoBcc even
    ''' though the names overlap.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property EmailPreferencesAutoBccStayInTouch() As System.Nullable(Of Boolean)
        Get
            Return Me.emailPreferencesAutoBccStayInTouchField
        End Get
        Set
            Me.emailPreferencesAutoBccStayInTouchField = value
            Me.RaisePropertyChanged("EmailPreferencesAutoBccStayInTouch")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True for a value assigned to EmailPreferencesAutoBccStayInTouch to reach the
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EmailPreferencesAutoBccStayInTouchSpecified() As Boolean
        Get
            Return Me.emailPreferencesAutoBccStayInTouchFieldSpecified
        End Get
        Set
            Me.emailPreferencesAutoBccStayInTouchFieldSpecified = value
            Me.RaisePropertyChanged("EmailPreferencesAutoBccStayInTouchSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 29, the last of the three email preference flags, each paired with its own Specified
    ''' switch.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property EmailPreferencesStayInTouchReminder() As System.Nullable(Of Boolean)
        Get
            Return Me.emailPreferencesStayInTouchReminderField
        End Get
        Set
            Me.emailPreferencesStayInTouchReminderField = value
            Me.RaisePropertyChanged("EmailPreferencesStayInTouchReminder")
        End Set
    End Property
    
    ''' <summary>
    ''' After a read this is True only when the document contained the
    ''' EmailPreferencesStayInTouchReminder element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EmailPreferencesStayInTouchReminderSpecified() As Boolean
        Get
            Return Me.emailPreferencesStayInTouchReminderFieldSpecified
        End Get
        Set
            Me.emailPreferencesStayInTouchReminderFieldSpecified = value
            Me.RaisePropertyChanged("EmailPreferencesStayInTouchReminderSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as text, not a number, so a value such as 00123 keeps its leading zeros through a round
    ''' trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property EmployeeNumber() As String
        Get
            Return Me.employeeNumberField
        End Get
        Set
            Me.employeeNumberField = value
            Me.RaisePropertyChanged("EmployeeNumber")
        End Set
    End Property
    
    ''' <summary>
    ''' Related set at Order 31; see DeclinedEventRelations for the three sibling sets.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property EventRelations() As QueryResult
        Get
            Return Me.eventRelationsField
        End Get
        Set
            Me.eventRelationsField = value
            Me.RaisePropertyChanged("EventRelations")
        End Set
    End Property
    
    ''' <summary>
    ''' Text, so formatting such as dashes or spaces is kept exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property Extension() As String
        Get
            Return Me.extensionField
        End Get
        Set
            Me.extensionField = value
            Me.RaisePropertyChanged("Extension")
        End Set
    End Property
    
    ''' <summary>
    ''' Fax is independent of Phone and MobilePhone; each phone-like member is a separate string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
            Me.RaisePropertyChanged("Fax")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and sent without checks; Nothing becomes a nil element at Order 34.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property FederationIdentifier() As String
        Get
            Return Me.federationIdentifierField
        End Get
        Set
            Me.federationIdentifierField = value
            Me.RaisePropertyChanged("FederationIdentifier")
        End Set
    End Property
    
    ''' <summary>
    ''' FeedSubscriptions, FeedSubscriptionsForEntity and Feeds (Orders 35 to 37) are separate
    ''' related sets with no shared storage.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property FeedSubscriptions() As QueryResult
        Get
            Return Me.feedSubscriptionsField
        End Get
        Set
            Me.feedSubscriptionsField = value
            Me.RaisePropertyChanged("FeedSubscriptions")
        End Set
    End Property
    
    ''' <summary>
    ''' A distinct set from FeedSubscriptions; assigning one does not fill the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 37, immediately before FirstName.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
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
    ''' Not combined into Name here; callers who change FirstName must update Name themselves if
    ''' they rely on it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
            Me.RaisePropertyChanged("FirstName")
        End Set
    End Property
    
    ''' <summary>
    ''' Needs ForecastEnabledSpecified = True to be written; with the flag False, even an explicit
    ''' False value is left out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property ForecastEnabled() As System.Nullable(Of Boolean)
        Get
            Return Me.forecastEnabledField
        End Get
        Set
            Me.forecastEnabledField = value
            Me.RaisePropertyChanged("ForecastEnabled")
        End Set
    End Property
    
    ''' <summary>
    ''' Raises its own notification, separate from ForecastEnabled's, so a caller that sets the
    ''' value and then the flag produces two events.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ForecastEnabledSpecified() As Boolean
        Get
            Return Me.forecastEnabledFieldSpecified
        End Get
        Set
            Me.forecastEnabledFieldSpecified = value
            Me.RaisePropertyChanged("ForecastEnabledSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as a plain string, not a Uri, so no parsing or validation happens when it is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property FullPhotoUrl() As String
        Get
            Return Me.fullPhotoUrlField
        End Get
        Set
            Me.fullPhotoUrlField = value
            Me.RaisePropertyChanged("FullPhotoUrl")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 41. Nothing until assigned; it is not loaded on demand.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property GroupMemberships() As QueryResult
        Get
            Return Me.groupMembershipsField
        End Get
        Set
            Me.groupMembershipsField = value
            Me.RaisePropertyChanged("GroupMemberships")
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case when reading: an element with the value false gives IsActive = False and
    ''' IsActiveSpecified = True, while a document without the element leaves IsActive Nothing and
    ''' the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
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
    ''' Checking this flag is how callers can tell an IsActive that was never received from one that
    ''' was received as False.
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
    
    ''' <summary>
    ''' Like every Boolean? here, the getter returns Nothing when unset, and reading .Value on it
    ''' then throws InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property IsBadged() As System.Nullable(Of Boolean)
        Get
            Return Me.isBadgedField
        End Get
        Set
            Me.isBadgedField = value
            Me.RaisePropertyChanged("IsBadged")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this to False removes IsBadged from the output without clearing the stored value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsBadgedSpecified() As Boolean
        Get
            Return Me.isBadgedFieldSpecified
        End Get
        Set
            Me.isBadgedFieldSpecified = value
            Me.RaisePropertyChanged("IsBadgedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of PortalRole and IsPortalSelfRegistered; no rule linking them is enforced here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property IsPortalEnabled() As System.Nullable(Of Boolean)
        Get
            Return Me.isPortalEnabledField
        End Get
        Set
            Me.isPortalEnabledField = value
            Me.RaisePropertyChanged("IsPortalEnabled")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False, so IsPortalEnabled is omitted until this is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPortalEnabledSpecified() As Boolean
        Get
            Return Me.isPortalEnabledFieldSpecified
        End Get
        Set
            Me.isPortalEnabledFieldSpecified = value
            Me.RaisePropertyChanged("IsPortalEnabledSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 45; its own flag controls whether it appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property IsPortalSelfRegistered() As System.Nullable(Of Boolean)
        Get
            Return Me.isPortalSelfRegisteredField
        End Get
        Set
            Me.isPortalSelfRegisteredField = value
            Me.RaisePropertyChanged("IsPortalSelfRegistered")
        End Set
    End Property
    
    ''' <summary>
    ''' Set by the reader when the element appears in a document, and by callers before writing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPortalSelfRegisteredSpecified() As Boolean
        Get
            Return Me.isPortalSelfRegisteredFieldSpecified
        End Get
        Set
            Me.isPortalSelfRegisteredFieldSpecified = value
            Me.RaisePropertyChanged("IsPortalSelfRegisteredSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' LanguageLocaleKey, LocaleSidKey (Order 56) and TimeZoneSidKey (Order 85) are free-text keys
    ''' with no list of allowed values checked here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property LanguageLocaleKey() As String
        Get
            Return Me.languageLocaleKeyField
        End Get
        Set
            Me.languageLocaleKeyField = value
            Me.RaisePropertyChanged("LanguageLocaleKey")
        End Set
    End Property
    
    ''' <summary>
    ''' The Date value is written only when LastLoginDateSpecified is True; otherwise the element is
    ''' absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property LastLoginDate() As System.Nullable(Of Date)
        Get
            Return Me.lastLoginDateField
        End Get
        Set
            Me.lastLoginDateField = value
            Me.RaisePropertyChanged("LastLoginDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for LastLoginDate; XmlIgnore keeps it out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastLoginDateSpecified() As Boolean
        Get
            Return Me.lastLoginDateFieldSpecified
        End Get
        Set
            Me.lastLoginDateFieldSpecified = value
            Me.RaisePropertyChanged("LastLoginDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Nests another User, as CreatedBy does, with the same rule that the object graph must not
    ''' loop back on itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Text Id kept apart from the LastModifiedBy object; nothing checks that they match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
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
    ''' The date fields at Orders 50, 52, 53, 54 and 84 each have their own flag; setting one flag
    ''' does not enable the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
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
    ''' Defaults to False, so an assigned LastModifiedDate is not sent until this is set.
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
    ''' Independent of Name; see FirstName.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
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
    ''' Written only when LastPasswordChangeDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property LastPasswordChangeDate() As System.Nullable(Of Date)
        Get
            Return Me.lastPasswordChangeDateField
        End Get
        Set
            Me.lastPasswordChangeDateField = value
            Me.RaisePropertyChanged("LastPasswordChangeDate")
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, tells whether the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastPasswordChangeDateSpecified() As Boolean
        Get
            Return Me.lastPasswordChangeDateFieldSpecified
        End Get
        Set
            Me.lastPasswordChangeDateFieldSpecified = value
            Me.RaisePropertyChanged("LastPasswordChangeDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 53, between LastPasswordChangeDate and LastViewedDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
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
    ''' Paired by name with LastReferencedDate; a rename of either breaks the pairing.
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
    ''' Same flag-gated pattern as the other Date? members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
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
    ''' Flag for LastViewedDate; default False.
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
    ''' Worked case: Latitude = 12.5 with LatitudeSpecified = False writes nothing; with the flag
    ''' True it writes a Latitude element holding 12.5, and with Latitude = Nothing and the flag
    ''' True it writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
    Public Property Latitude() As System.Nullable(Of Double)
        Get
            Return Me.latitudeField
        End Get
        Set
            Me.latitudeField = value
            Me.RaisePropertyChanged("Latitude")
        End Set
    End Property
    
    ''' <summary>
    ''' The flag is independent of Longitude's, so one coordinate can be sent without the other.
    ''' </summary>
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
    ''' Free-text key; see LanguageLocaleKey.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
    Public Property LocaleSidKey() As String
        Get
            Return Me.localeSidKeyField
        End Get
        Set
            Me.localeSidKeyField = value
            Me.RaisePropertyChanged("LocaleSidKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Like Latitude, it accepts any Double, including NaN or values outside the usual coordinate
    ''' range.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
    Public Property Longitude() As System.Nullable(Of Double)
        Get
            Return Me.longitudeField
        End Get
        Set
            Me.longitudeField = value
            Me.RaisePropertyChanged("Longitude")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Longitude to appear in the output.
    ''' </summary>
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
    ''' Related set of records; independent of the Manager and ManagerId members that follow it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
    Public Property ManagedUsers() As QueryResult
        Get
            Return Me.managedUsersField
        End Get
        Set
            Me.managedUsersField = value
            Me.RaisePropertyChanged("ManagedUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' A nested User object. Setting it does not update ManagerId, and a user set as its own
    ''' manager makes the graph unwritable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
    Public Property Manager() As User
        Get
            Return Me.managerField
        End Get
        Set
            Me.managerField = value
            Me.RaisePropertyChanged("Manager")
        End Set
    End Property
    
    ''' <summary>
    ''' Text Id, kept apart from the Manager object at Order 59.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
    Public Property ManagerId() As String
        Get
            Return Me.managerIdField
        End Get
        Set
            Me.managerIdField = value
            Me.RaisePropertyChanged("ManagerId")
        End Set
    End Property
    
    ''' <summary>
    ''' Separate from Phone and Fax; Nothing becomes a nil element at Order 61.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
    Public Property MobilePhone() As String
        Get
            Return Me.mobilePhoneField
        End Get
        Set
            Me.mobilePhoneField = value
            Me.RaisePropertyChanged("MobilePhone")
        End Set
    End Property
    
    ''' <summary>
    ''' Not derived from FirstName or LastName; whatever is stored here is what gets sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=62)>  _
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
    ''' Date gated by OfflinePdaTrialExpirationDateSpecified, like the other Date? members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
    Public Property OfflinePdaTrialExpirationDate() As System.Nullable(Of Date)
        Get
            Return Me.offlinePdaTrialExpirationDateField
        End Get
        Set
            Me.offlinePdaTrialExpirationDateField = value
            Me.RaisePropertyChanged("OfflinePdaTrialExpirationDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for the date above; default False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OfflinePdaTrialExpirationDateSpecified() As Boolean
        Get
            Return Me.offlinePdaTrialExpirationDateFieldSpecified
        End Get
        Set
            Me.offlinePdaTrialExpirationDateFieldSpecified = value
            Me.RaisePropertyChanged("OfflinePdaTrialExpirationDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A separate date from OfflinePdaTrialExpirationDate, with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
    Public Property OfflineTrialExpirationDate() As System.Nullable(Of Date)
        Get
            Return Me.offlineTrialExpirationDateField
        End Get
        Set
            Me.offlineTrialExpirationDateField = value
            Me.RaisePropertyChanged("OfflineTrialExpirationDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for OfflineTrialExpirationDate to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OfflineTrialExpirationDateSpecified() As Boolean
        Get
            Return Me.offlineTrialExpirationDateFieldSpecified
        End Get
        Set
            Me.offlineTrialExpirationDateFieldSpecified = value
            Me.RaisePropertyChanged("OfflineTrialExpirationDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Related set at Order 65; independent of AttachedContentDocuments at Order 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
    Public Property OwnedContentDocuments() As QueryResult
        Get
            Return Me.ownedContentDocumentsField
        End Get
        Set
            Me.ownedContentDocumentsField = value
            Me.RaisePropertyChanged("OwnedContentDocuments")
        End Set
    End Property
    
    ''' <summary>
    ''' PermissionSetAssignments and PermissionSetLicenseAssignments are separate sets at
    ''' consecutive Orders 66 and 67.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
    Public Property PermissionSetAssignments() As QueryResult
        Get
            Return Me.permissionSetAssignmentsField
        End Get
        Set
            Me.permissionSetAssignmentsField = value
            Me.RaisePropertyChanged("PermissionSetAssignments")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing until assigned; when it is Nothing, a nil element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
    Public Property PermissionSetLicenseAssignments() As QueryResult
        Get
            Return Me.permissionSetLicenseAssignmentsField
        End Get
        Set
            Me.permissionSetLicenseAssignmentsField = value
            Me.RaisePropertyChanged("PermissionSetLicenseAssignments")
        End Set
    End Property
    
    ''' <summary>
    ''' The work phone text; independent of MobilePhone and Extension.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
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
    ''' Free text; nothing here checks it against IsPortalEnabled.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
    Public Property PortalRole() As String
        Get
            Return Me.portalRoleField
        End Get
        Set
            Me.portalRoleField = value
            Me.RaisePropertyChanged("PortalRole")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as text, so leading zeros and letters are kept exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set
            Me.postalCodeField = value
            Me.RaisePropertyChanged("PostalCode")
        End Set
    End Property
    
    ''' <summary>
    ''' The property and its type share the name Profile; the object is independent of ProfileId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
    Public Property Profile() As Profile
        Get
            Return Me.profileField
        End Get
        Set
            Me.profileField = value
            Me.RaisePropertyChanged("Profile")
        End Set
    End Property
    
    ''' <summary>
    ''' Text Id; nothing checks it against the Profile object at Order 71.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
    Public Property ProfileId() As String
        Get
            Return Me.profileIdField
        End Get
        Set
            Me.profileIdField = value
            Me.RaisePropertyChanged("ProfileId")
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean? gated by ReceivesAdminInfoEmailsSpecified; with the flag False, the element is
    ''' omitted whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=73)>  _
    Public Property ReceivesAdminInfoEmails() As System.Nullable(Of Boolean)
        Get
            Return Me.receivesAdminInfoEmailsField
        End Get
        Set
            Me.receivesAdminInfoEmailsField = value
            Me.RaisePropertyChanged("ReceivesAdminInfoEmails")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for ReceivesAdminInfoEmails; XmlIgnore keeps it out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReceivesAdminInfoEmailsSpecified() As Boolean
        Get
            Return Me.receivesAdminInfoEmailsFieldSpecified
        End Get
        Set
            Me.receivesAdminInfoEmailsFieldSpecified = value
            Me.RaisePropertyChanged("ReceivesAdminInfoEmailsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A separate flag from ReceivesAdminInfoEmails, with its own Specified switch.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=74)>  _
    Public Property ReceivesInfoEmails() As System.Nullable(Of Boolean)
        Get
            Return Me.receivesInfoEmailsField
        End Get
        Set
            Me.receivesInfoEmailsField = value
            Me.RaisePropertyChanged("ReceivesInfoEmails")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False, so ReceivesInfoEmails is not sent until this is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReceivesInfoEmailsSpecified() As Boolean
        Get
            Return Me.receivesInfoEmailsFieldSpecified
        End Get
        Set
            Me.receivesInfoEmailsFieldSpecified = value
            Me.RaisePropertyChanged("ReceivesInfoEmailsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of Email; see Email.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=75)>  _
    Public Property SenderEmail() As String
        Get
            Return Me.senderEmailField
        End Get
        Set
            Me.senderEmailField = value
            Me.RaisePropertyChanged("SenderEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text; independent of FirstName, LastName and Name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=76)>  _
    Public Property SenderName() As String
        Get
            Return Me.senderNameField
        End Get
        Set
            Me.senderNameField = value
            Me.RaisePropertyChanged("SenderName")
        End Set
    End Property
    
    ''' <summary>
    ''' Multi-line text is stored as is. XmlSerializer escapes characters such as &lt; and &amp;
    ''' when it writes, so callers pass raw text, not pre-escaped XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=77)>  _
    Public Property Signature() As String
        Get
            Return Me.signatureField
        End Get
        Set
            Me.signatureField = value
            Me.RaisePropertyChanged("Signature")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain string like FullPhotoUrl; the two are not derived from each other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=78)>  _
    Public Property SmallPhotoUrl() As String
        Get
            Return Me.smallPhotoUrlField
        End Get
        Set
            Me.smallPhotoUrlField = value
            Me.RaisePropertyChanged("SmallPhotoUrl")
        End Set
    End Property
    
    ''' <summary>
    ''' Part of the loose address strings; see City.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=79)>  _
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
    ''' StayInTouchNote, StayInTouchSignature and StayInTouchSubject (Orders 80 to 82) are
    ''' independent strings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=80)>  _
    Public Property StayInTouchNote() As String
        Get
            Return Me.stayInTouchNoteField
        End Get
        Set
            Me.stayInTouchNoteField = value
            Me.RaisePropertyChanged("StayInTouchNote")
        End Set
    End Property
    
    ''' <summary>
    ''' Separate from Signature at Order 77; setting one does not change the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=81)>  _
    Public Property StayInTouchSignature() As String
        Get
            Return Me.stayInTouchSignatureField
        End Get
        Set
            Me.stayInTouchSignatureField = value
            Me.RaisePropertyChanged("StayInTouchSignature")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text; Nothing becomes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=82)>  _
    Public Property StayInTouchSubject() As String
        Get
            Return Me.stayInTouchSubjectField
        End Get
        Set
            Me.stayInTouchSubjectField = value
            Me.RaisePropertyChanged("StayInTouchSubject")
        End Set
    End Property
    
    ''' <summary>
    ''' Part of the loose address strings, not linked to Address; see City.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=83)>  _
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
    ''' Written only when SystemModstampSpecified is True, like the other Date? members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=84)>  _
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
    ''' Flag for SystemModstamp; the reader sets it to True when the element is present.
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
    ''' Free-text key; see LanguageLocaleKey.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=85)>  _
    Public Property TimeZoneSidKey() As String
        Get
            Return Me.timeZoneSidKeyField
        End Get
        Set
            Me.timeZoneSidKeyField = value
            Me.RaisePropertyChanged("TimeZoneSidKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of Department and Division.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=86)>  _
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
    ''' One of the four event relation sets; see DeclinedEventRelations.
    ''' </summary>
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
    
    ''' <summary>
    ''' First of the eight UserPermissions Boolean? members (Orders 88 to 95). Each has its own
    ''' Specified flag, so enabling output of one does not affect the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=88)>  _
    Public Property UserPermissionsAvantgoUser() As System.Nullable(Of Boolean)
        Get
            Return Me.userPermissionsAvantgoUserField
        End Get
        Set
            Me.userPermissionsAvantgoUserField = value
            Me.RaisePropertyChanged("UserPermissionsAvantgoUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for UserPermissionsAvantgoUser to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPermissionsAvantgoUserSpecified() As Boolean
        Get
            Return Me.userPermissionsAvantgoUserFieldSpecified
        End Get
        Set
            Me.userPermissionsAvantgoUserFieldSpecified = value
            Me.RaisePropertyChanged("UserPermissionsAvantgoUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Not linked to CallCenterId; each is set and sent on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=89)>  _
    Public Property UserPermissionsCallCenterAutoLogin() As System.Nullable(Of Boolean)
        Get
            Return Me.userPermissionsCallCenterAutoLoginField
        End Get
        Set
            Me.userPermissionsCallCenterAutoLoginField = value
            Me.RaisePropertyChanged("UserPermissionsCallCenterAutoLogin")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False; the value stays out of the XML until this is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPermissionsCallCenterAutoLoginSpecified() As Boolean
        Get
            Return Me.userPermissionsCallCenterAutoLoginFieldSpecified
        End Get
        Set
            Me.userPermissionsCallCenterAutoLoginFieldSpecified = value
            Me.RaisePropertyChanged("UserPermissionsCallCenterAutoLoginSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same flag-gated pattern as the other UserPermissions members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=90)>  _
    Public Property UserPermissionsChatterAnswersUser() As System.Nullable(Of Boolean)
        Get
            Return Me.userPermissionsChatterAnswersUserField
        End Get
        Set
            Me.userPermissionsChatterAnswersUserField = value
            Me.RaisePropertyChanged("UserPermissionsChatterAnswersUser")
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, True only if the element was in the document.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPermissionsChatterAnswersUserSpecified() As Boolean
        Get
            Return Me.userPermissionsChatterAnswersUserFieldSpecified
        End Get
        Set
            Me.userPermissionsChatterAnswersUserFieldSpecified = value
            Me.RaisePropertyChanged("UserPermissionsChatterAnswersUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 91; its own flag decides whether it appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=91)>  _
    Public Property UserPermissionsInteractionUser() As System.Nullable(Of Boolean)
        Get
            Return Me.userPermissionsInteractionUserField
        End Get
        Set
            Me.userPermissionsInteractionUserField = value
            Me.RaisePropertyChanged("UserPermissionsInteractionUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPermissionsInteractionUser.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPermissionsInteractionUserSpecified() As Boolean
        Get
            Return Me.userPermissionsInteractionUserFieldSpecified
        End Get
        Set
            Me.userPermissionsInteractionUserFieldSpecified = value
            Me.RaisePropertyChanged("UserPermissionsInteractionUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case: setting this to False with the flag True writes the element with the value
    ''' false, which differs from omitting it; leaving the flag False sends no element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=92)>  _
    Public Property UserPermissionsMarketingUser() As System.Nullable(Of Boolean)
        Get
            Return Me.userPermissionsMarketingUserField
        End Get
        Set
            Me.userPermissionsMarketingUserField = value
            Me.RaisePropertyChanged("UserPermissionsMarketingUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPermissionsMarketingUser; default False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPermissionsMarketingUserSpecified() As Boolean
        Get
            Return Me.userPermissionsMarketingUserFieldSpecified
        End Get
        Set
            Me.userPermissionsMarketingUserFieldSpecified = value
            Me.RaisePropertyChanged("UserPermissionsMarketingUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean?; reading .Value when it is Nothing throws, so check HasValue first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=93)>  _
    Public Property UserPermissionsMobileUser() As System.Nullable(Of Boolean)
        Get
            Return Me.userPermissionsMobileUserField
        End Get
        Set
            Me.userPermissionsMobileUserField = value
            Me.RaisePropertyChanged("UserPermissionsMobileUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for UserPermissionsMobileUser to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPermissionsMobileUserSpecified() As Boolean
        Get
            Return Me.userPermissionsMobileUserFieldSpecified
        End Get
        Set
            Me.userPermissionsMobileUserFieldSpecified = value
            Me.RaisePropertyChanged("UserPermissionsMobileUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern; independent of UserPermissionsMobileUser.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=94)>  _
    Public Property UserPermissionsOfflineUser() As System.Nullable(Of Boolean)
        Get
            Return Me.userPermissionsOfflineUserField
        End Get
        Set
            Me.userPermissionsOfflineUserField = value
            Me.RaisePropertyChanged("UserPermissionsOfflineUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPermissionsOfflineUser.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPermissionsOfflineUserSpecified() As Boolean
        Get
            Return Me.userPermissionsOfflineUserFieldSpecified
        End Get
        Set
            Me.userPermissionsOfflineUserFieldSpecified = value
            Me.RaisePropertyChanged("UserPermissionsOfflineUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the UserPermissions members, at Order 95.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=95)>  _
    Public Property UserPermissionsSFContentUser() As System.Nullable(Of Boolean)
        Get
            Return Me.userPermissionsSFContentUserField
        End Get
        Set
            Me.userPermissionsSFContentUserField = value
            Me.RaisePropertyChanged("UserPermissionsSFContentUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False; set it to True to send UserPermissionsSFContentUser.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPermissionsSFContentUserSpecified() As Boolean
        Get
            Return Me.userPermissionsSFContentUserFieldSpecified
        End Get
        Set
            Me.userPermissionsSFContentUserFieldSpecified = value
            Me.RaisePropertyChanged("UserPermissionsSFContentUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A QueryResult despite the name it shares with the Boolean preference members; it has no
    ''' Specified flag and becomes a nil element when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=96)>  _
    Public Property UserPreferences() As QueryResult
        Get
            Return Me.userPreferencesField
        End Get
        Set
            Me.userPreferencesField = value
            Me.RaisePropertyChanged("UserPreferences")
        End Set
    End Property
    
    ''' <summary>
    ''' First of the Boolean? UserPreferences members (Orders 97 to 139). Each is gated by its own
    ''' Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=97)>  _
    Public Property UserPreferencesActivityRemindersPopup() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesActivityRemindersPopupField
        End Get
        Set
            Me.userPreferencesActivityRemindersPopupField = value
            Me.RaisePropertyChanged("UserPreferencesActivityRemindersPopup")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesActivityRemindersPopup.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesActivityRemindersPopupSpecified() As Boolean
        Get
            Return Me.userPreferencesActivityRemindersPopupFieldSpecified
        End Get
        Set
            Me.userPreferencesActivityRemindersPopupFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesActivityRemindersPopupSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 98; sent only when its flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=98)>  _
    Public Property UserPreferencesApexPagesDeveloperMode() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesApexPagesDeveloperModeField
        End Get
        Set
            Me.userPreferencesApexPagesDeveloperModeField = value
            Me.RaisePropertyChanged("UserPreferencesApexPagesDeveloperMode")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesApexPagesDeveloperModeSpecified() As Boolean
        Get
            Return Me.userPreferencesApexPagesDeveloperModeFieldSpecified
        End Get
        Set
            Me.userPreferencesApexPagesDeveloperModeFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesApexPagesDeveloperModeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Name used as it stands; the same flag-gated Boolean? pattern applies.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=99)>  _
    Public Property UserPreferencesDisCommentAfterLikeEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisCommentAfterLikeEmailField
        End Get
        Set
            Me.userPreferencesDisCommentAfterLikeEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisCommentAfterLikeEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesDisCommentAfterLikeEmail.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisCommentAfterLikeEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisCommentAfterLikeEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisCommentAfterLikeEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisCommentAfterLikeEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 100; independent of the similarly named UserPreferencesDisableMentionsPostEmail at
    ''' Order 110.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=100)>  _
    Public Property UserPreferencesDisMentionsCommentEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisMentionsCommentEmailField
        End Get
        Set
            Me.userPreferencesDisMentionsCommentEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisMentionsCommentEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisMentionsCommentEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisMentionsCommentEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisMentionsCommentEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisMentionsCommentEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 101; separate from UserPreferencesDisableProfilePostEmail at Order 112.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=101)>  _
    Public Property UserPreferencesDisProfPostCommentEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisProfPostCommentEmailField
        End Get
        Set
            Me.userPreferencesDisProfPostCommentEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisProfPostCommentEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesDisProfPostCommentEmail.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisProfPostCommentEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisProfPostCommentEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisProfPostCommentEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisProfPostCommentEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this does not change any of the other Disable members; each flag is stored on its
    ''' own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=102)>  _
    Public Property UserPreferencesDisableAllFeedsEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableAllFeedsEmailField
        End Get
        Set
            Me.userPreferencesDisableAllFeedsEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableAllFeedsEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False; the value stays unsent until this is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableAllFeedsEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableAllFeedsEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableAllFeedsEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableAllFeedsEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 103; own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=103)>  _
    Public Property UserPreferencesDisableBookmarkEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableBookmarkEmailField
        End Get
        Set
            Me.userPreferencesDisableBookmarkEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableBookmarkEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesDisableBookmarkEmail.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableBookmarkEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableBookmarkEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableBookmarkEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableBookmarkEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as the other Disable members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=104)>  _
    Public Property UserPreferencesDisableChangeCommentEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableChangeCommentEmailField
        End Get
        Set
            Me.userPreferencesDisableChangeCommentEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableChangeCommentEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, tells whether the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableChangeCommentEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableChangeCommentEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableChangeCommentEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableChangeCommentEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 105.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=105)>  _
    Public Property UserPreferencesDisableEndorsementEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableEndorsementEmailField
        End Get
        Set
            Me.userPreferencesDisableEndorsementEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableEndorsementEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesDisableEndorsementEmail.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableEndorsementEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableEndorsementEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableEndorsementEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableEndorsementEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 106; gated by its own Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=106)>  _
    Public Property UserPreferencesDisableFileShareNotificationsForApi() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableFileShareNotificationsForApiField
        End Get
        Set
            Me.userPreferencesDisableFileShareNotificationsForApiField = value
            Me.RaisePropertyChanged("UserPreferencesDisableFileShareNotificationsForApi")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableFileShareNotificationsForApiSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableFileShareNotificationsForApiFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableFileShareNotificationsForApiFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableFileShareNotificationsForApiSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 107.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=107)>  _
    Public Property UserPreferencesDisableFollowersEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableFollowersEmailField
        End Get
        Set
            Me.userPreferencesDisableFollowersEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableFollowersEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesDisableFollowersEmail.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableFollowersEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableFollowersEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableFollowersEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableFollowersEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 108; independent of the other comment-related members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=108)>  _
    Public Property UserPreferencesDisableLaterCommentEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableLaterCommentEmailField
        End Get
        Set
            Me.userPreferencesDisableLaterCommentEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableLaterCommentEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableLaterCommentEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableLaterCommentEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableLaterCommentEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableLaterCommentEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 109.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=109)>  _
    Public Property UserPreferencesDisableLikeEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableLikeEmailField
        End Get
        Set
            Me.userPreferencesDisableLikeEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableLikeEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesDisableLikeEmail.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableLikeEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableLikeEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableLikeEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableLikeEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 110.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=110)>  _
    Public Property UserPreferencesDisableMentionsPostEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableMentionsPostEmailField
        End Get
        Set
            Me.userPreferencesDisableMentionsPostEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableMentionsPostEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableMentionsPostEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableMentionsPostEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableMentionsPostEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableMentionsPostEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 111.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=111)>  _
    Public Property UserPreferencesDisableMessageEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableMessageEmailField
        End Get
        Set
            Me.userPreferencesDisableMessageEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableMessageEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesDisableMessageEmail.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableMessageEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableMessageEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableMessageEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableMessageEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 112.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=112)>  _
    Public Property UserPreferencesDisableProfilePostEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableProfilePostEmailField
        End Get
        Set
            Me.userPreferencesDisableProfilePostEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableProfilePostEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableProfilePostEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableProfilePostEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableProfilePostEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableProfilePostEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 113, the last of the Disable members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=113)>  _
    Public Property UserPreferencesDisableSharePostEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableSharePostEmailField
        End Get
        Set
            Me.userPreferencesDisableSharePostEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableSharePostEmail")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesDisableSharePostEmail.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesDisableSharePostEmailSpecified() As Boolean
        Get
            Return Me.userPreferencesDisableSharePostEmailFieldSpecified
        End Get
        Set
            Me.userPreferencesDisableSharePostEmailFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesDisableSharePostEmailSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 114; independent of the FeedSubscriptions related set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=114)>  _
    Public Property UserPreferencesEnableAutoSubForFeeds() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesEnableAutoSubForFeedsField
        End Get
        Set
            Me.userPreferencesEnableAutoSubForFeedsField = value
            Me.RaisePropertyChanged("UserPreferencesEnableAutoSubForFeeds")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesEnableAutoSubForFeedsSpecified() As Boolean
        Get
            Return Me.userPreferencesEnableAutoSubForFeedsFieldSpecified
        End Get
        Set
            Me.userPreferencesEnableAutoSubForFeedsFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesEnableAutoSubForFeedsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 115; independent of UserPreferencesTaskRemindersCheckboxDefault at Order 139.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=115)>  _
    Public Property UserPreferencesEventRemindersCheckboxDefault() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesEventRemindersCheckboxDefaultField
        End Get
        Set
            Me.userPreferencesEventRemindersCheckboxDefaultField = value
            Me.RaisePropertyChanged("UserPreferencesEventRemindersCheckboxDefault")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesEventRemindersCheckboxDefault.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesEventRemindersCheckboxDefaultSpecified() As Boolean
        Get
            Return Me.userPreferencesEventRemindersCheckboxDefaultFieldSpecified
        End Get
        Set
            Me.userPreferencesEventRemindersCheckboxDefaultFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesEventRemindersCheckboxDefaultSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Name used as it stands; Order 116.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=116)>  _
    Public Property UserPreferencesHideCSNDesktopTask() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesHideCSNDesktopTaskField
        End Get
        Set
            Me.userPreferencesHideCSNDesktopTaskField = value
            Me.RaisePropertyChanged("UserPreferencesHideCSNDesktopTask")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesHideCSNDesktopTaskSpecified() As Boolean
        Get
            Return Me.userPreferencesHideCSNDesktopTaskFieldSpecified
        End Get
        Set
            Me.userPreferencesHideCSNDesktopTaskFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesHideCSNDesktopTaskSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 117.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=117)>  _
    Public Property UserPreferencesHideCSNGetChatterMobileTask() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesHideCSNGetChatterMobileTaskField
        End Get
        Set
            Me.userPreferencesHideCSNGetChatterMobileTaskField = value
            Me.RaisePropertyChanged("UserPreferencesHideCSNGetChatterMobileTask")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesHideCSNGetChatterMobileTask.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesHideCSNGetChatterMobileTaskSpecified() As Boolean
        Get
            Return Me.userPreferencesHideCSNGetChatterMobileTaskFieldSpecified
        End Get
        Set
            Me.userPreferencesHideCSNGetChatterMobileTaskFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesHideCSNGetChatterMobileTaskSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 118; separate from the Second splash member at Order 120.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=118)>  _
    Public Property UserPreferencesHideChatterOnboardingSplash() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesHideChatterOnboardingSplashField
        End Get
        Set
            Me.userPreferencesHideChatterOnboardingSplashField = value
            Me.RaisePropertyChanged("UserPreferencesHideChatterOnboardingSplash")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesHideChatterOnboardingSplashSpecified() As Boolean
        Get
            Return Me.userPreferencesHideChatterOnboardingSplashFieldSpecified
        End Get
        Set
            Me.userPreferencesHideChatterOnboardingSplashFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesHideChatterOnboardingSplashSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Name used as it stands; Order 119.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=119)>  _
    Public Property UserPreferencesHideS1BrowserUI() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesHideS1BrowserUIField
        End Get
        Set
            Me.userPreferencesHideS1BrowserUIField = value
            Me.RaisePropertyChanged("UserPreferencesHideS1BrowserUI")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesHideS1BrowserUI.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesHideS1BrowserUISpecified() As Boolean
        Get
            Return Me.userPreferencesHideS1BrowserUIFieldSpecified
        End Get
        Set
            Me.userPreferencesHideS1BrowserUIFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesHideS1BrowserUISpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 120.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=120)>  _
    Public Property UserPreferencesHideSecondChatterOnboardingSplash() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesHideSecondChatterOnboardingSplashField
        End Get
        Set
            Me.userPreferencesHideSecondChatterOnboardingSplashField = value
            Me.RaisePropertyChanged("UserPreferencesHideSecondChatterOnboardingSplash")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesHideSecondChatterOnboardingSplashSpecified() As Boolean
        Get
            Return Me.userPreferencesHideSecondChatterOnboardingSplashFieldSpecified
        End Get
        Set
            Me.userPreferencesHideSecondChatterOnboardingSplashFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesHideSecondChatterOnboardingSplashSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 121.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=121)>  _
    Public Property UserPreferencesReminderSoundOff() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesReminderSoundOffField
        End Get
        Set
            Me.userPreferencesReminderSoundOffField = value
            Me.RaisePropertyChanged("UserPreferencesReminderSoundOff")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesReminderSoundOff.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesReminderSoundOffSpecified() As Boolean
        Get
            Return Me.userPreferencesReminderSoundOffFieldSpecified
        End Get
        Set
            Me.userPreferencesReminderSoundOffFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesReminderSoundOffSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The Show members (Orders 122 to 138) come in External and Guest variants for some fields;
    ''' each variant is a separate Boolean? with its own flag, so setting the External one leaves
    ''' the Guest one unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=122)>  _
    Public Property UserPreferencesShowCityToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowCityToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowCityToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowCityToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesShowCityToExternalUsers.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowCityToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowCityToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowCityToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowCityToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Guest variant of the City member above; gated independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=123)>  _
    Public Property UserPreferencesShowCityToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowCityToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowCityToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowCityToGuestUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowCityToGuestUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowCityToGuestUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowCityToGuestUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowCityToGuestUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 124.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=124)>  _
    Public Property UserPreferencesShowCountryToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowCountryToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowCountryToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowCountryToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesShowCountryToExternalUsers.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowCountryToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowCountryToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowCountryToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowCountryToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Guest variant; independent of the External one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=125)>  _
    Public Property UserPreferencesShowCountryToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowCountryToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowCountryToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowCountryToGuestUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowCountryToGuestUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowCountryToGuestUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowCountryToGuestUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowCountryToGuestUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 126; has no Guest counterpart in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=126)>  _
    Public Property UserPreferencesShowEmailToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowEmailToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowEmailToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowEmailToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesShowEmailToExternalUsers.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowEmailToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowEmailToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowEmailToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowEmailToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 127.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=127)>  _
    Public Property UserPreferencesShowFaxToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowFaxToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowFaxToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowFaxToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowFaxToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowFaxToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowFaxToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowFaxToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 128; independent of the Manager and ManagerId members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=128)>  _
    Public Property UserPreferencesShowManagerToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowManagerToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowManagerToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowManagerToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesShowManagerToExternalUsers.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowManagerToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowManagerToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowManagerToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowManagerToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 129.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=129)>  _
    Public Property UserPreferencesShowMobilePhoneToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowMobilePhoneToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowMobilePhoneToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowMobilePhoneToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowMobilePhoneToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowMobilePhoneToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowMobilePhoneToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowMobilePhoneToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 130; its Guest variant follows at Order 131.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=130)>  _
    Public Property UserPreferencesShowPostalCodeToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowPostalCodeToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowPostalCodeToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowPostalCodeToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesShowPostalCodeToExternalUsers.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowPostalCodeToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowPostalCodeToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowPostalCodeToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowPostalCodeToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Guest variant; gated independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=131)>  _
    Public Property UserPreferencesShowPostalCodeToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowPostalCodeToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowPostalCodeToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowPostalCodeToGuestUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowPostalCodeToGuestUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowPostalCodeToGuestUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowPostalCodeToGuestUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowPostalCodeToGuestUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 132.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=132)>  _
    Public Property UserPreferencesShowProfilePicToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowProfilePicToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowProfilePicToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowProfilePicToGuestUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesShowProfilePicToGuestUsers.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowProfilePicToGuestUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowProfilePicToGuestUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowProfilePicToGuestUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowProfilePicToGuestUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 133; its Guest variant follows at Order 134.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=133)>  _
    Public Property UserPreferencesShowStateToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowStateToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowStateToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowStateToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowStateToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowStateToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowStateToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowStateToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Guest variant of the State member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=134)>  _
    Public Property UserPreferencesShowStateToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowStateToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowStateToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowStateToGuestUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesShowStateToGuestUsers.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowStateToGuestUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowStateToGuestUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowStateToGuestUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowStateToGuestUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 135.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=135)>  _
    Public Property UserPreferencesShowStreetAddressToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowStreetAddressToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowStreetAddressToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowStreetAddressToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowStreetAddressToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowStreetAddressToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowStreetAddressToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowStreetAddressToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 136; its Guest variant follows at Order 137.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=136)>  _
    Public Property UserPreferencesShowTitleToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowTitleToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowTitleToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowTitleToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesShowTitleToExternalUsers.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowTitleToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowTitleToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowTitleToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowTitleToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Guest variant; gated independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=137)>  _
    Public Property UserPreferencesShowTitleToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowTitleToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowTitleToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowTitleToGuestUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowTitleToGuestUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowTitleToGuestUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowTitleToGuestUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowTitleToGuestUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 138, the last of the Show members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=138)>  _
    Public Property UserPreferencesShowWorkPhoneToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowWorkPhoneToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowWorkPhoneToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowWorkPhoneToExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for UserPreferencesShowWorkPhoneToExternalUsers.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesShowWorkPhoneToExternalUsersSpecified() As Boolean
        Get
            Return Me.userPreferencesShowWorkPhoneToExternalUsersFieldSpecified
        End Get
        Set
            Me.userPreferencesShowWorkPhoneToExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesShowWorkPhoneToExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 139, the last flag-gated member in the class; all later members are String or
    ''' object-valued.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=139)>  _
    Public Property UserPreferencesTaskRemindersCheckboxDefault() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesTaskRemindersCheckboxDefaultField
        End Get
        Set
            Me.userPreferencesTaskRemindersCheckboxDefaultField = value
            Me.RaisePropertyChanged("UserPreferencesTaskRemindersCheckboxDefault")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False, like every Specified flag here.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesTaskRemindersCheckboxDefaultSpecified() As Boolean
        Get
            Return Me.userPreferencesTaskRemindersCheckboxDefaultFieldSpecified
        End Get
        Set
            Me.userPreferencesTaskRemindersCheckboxDefaultFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesTaskRemindersCheckboxDefaultSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The property and its type share the name UserRole; the object is independent of UserRoleId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=140)>  _
    Public Property UserRole() As UserRole
        Get
            Return Me.userRoleField
        End Get
        Set
            Me.userRoleField = value
            Me.RaisePropertyChanged("UserRole")
        End Set
    End Property
    
    ''' <summary>
    ''' Text Id kept apart from the UserRole object at Order 140.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=141)>  _
    Public Property UserRoleId() As String
        Get
            Return Me.userRoleIdField
        End Get
        Set
            Me.userRoleIdField = value
            Me.RaisePropertyChanged("UserRoleId")
        End Set
    End Property
    
    ''' <summary>
    ''' Related set at Order 142; Nothing until assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=142)>  _
    Public Property UserSites() As QueryResult
        Get
            Return Me.userSitesField
        End Get
        Set
            Me.userSitesField = value
            Me.RaisePropertyChanged("UserSites")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text; no allowed values are checked here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=143)>  _
    Public Property UserType() As String
        Get
            Return Me.userTypeField
        End Get
        Set
            Me.userTypeField = value
            Me.RaisePropertyChanged("UserType")
        End Set
    End Property
    
    ''' <summary>
    ''' The final element at Order 144. Like the other strings, it is sent as given, and a Nothing
    ''' value is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=144)>  _
    Public Property Username() As String
        Get
            ' Returns the stored text directly; an unset instance gives Nothing.
            Return Me.usernameField
        End Get
        Set
            ' Stored with no uniqueness or format check.
            Me.usernameField = value
            ' The notification follows the assignment, as in every setter in this class, so
            ' handlers see the updated value.
            Me.RaisePropertyChanged("Username")
        End Set
    End Property
End Class
