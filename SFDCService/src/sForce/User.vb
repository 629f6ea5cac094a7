' Carries one user record between the application and a SOAP service. Code fills a User and passes
' it to XmlSerializer, which reads each public property in Order and writes it as a child element.
' On the way back, the serializer builds a fresh User and fills it through the same setters. All
' state lives in private fields: one per element, plus one Boolean for each Nullable element. Each
' setter stores its value and then calls RaisePropertyChanged with the property's own name. No
' member reads or changes another, so keeping pairs in step, such as an Id and its nested object
' or a value and its Specified flag, is left to the caller.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Maps one user record to XML for the SOAP calls. XmlSerializer writes each public property as
    ''' a child element named exactly as the property, in ascending Order from 0 to 144. All of
    ''' these elements sit in the namespace given here. Renaming a property therefore renames its
    ''' wire element. Of the 145 elements, 72 are Nullable values gated by a matching Specified
    ''' flag. The other 73 (strings and nested objects) are always written, as xsi:nil when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class User
        Inherits sObject
        
        ''' <summary>
        ''' XmlSerializer ignores these private fields and reads and writes only through the public
        ''' properties. Every value read from XML therefore passes through a setter and raises a
        ''' notification.
        ''' </summary>
        Private aboutMeField As String
        
        ''' <summary>
        ''' Reference-typed members like this start as Nothing. Because the property is marked
        ''' IsNullable, a Nothing value is still sent as an element marked xsi:nil rather than left
        ''' out.
        ''' </summary>
        Private acceptedEventRelationsField As QueryResult
        
        ''' <summary>
        ''' Holds the AccountId text. No check is made on its form or length, so any string,
        ''' including an empty one, is kept and later written exactly as stored.
        ''' </summary>
        Private accountIdField As String
        
        ''' <summary>
        ''' The field's type is the class address. Visual Basic ignores case, so that type and the
        ''' Address property share one name, and in this As clause the name refers to the type.
        ''' </summary>
        Private addressField As address
        
        ''' <summary>
        ''' The field name is not a keyword, so unlike the Alias property it needs no brackets.
        ''' </summary>
        Private aliasField As String
        
        ''' <summary>
        ''' Starts as Nothing, as every QueryResult field here does. A new User therefore writes
        ''' AttachedContentDocuments as a nil element until a QueryResult is assigned.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private callCenterIdField As String
        
        Private cityField As String
        
        ''' <summary>
        ''' A second QueryResult store, independent of the one above. Filling either leaves the
        ''' other unchanged.
        ''' </summary>
        Private combinedAttachmentsField As QueryResult
        
        Private communityNicknameField As String
        
        Private companyNameField As String
        
        ''' <summary>
        ''' Holds a whole Contact object, kept apart from contactIdField below. The two are never
        ''' compared or synchronized in this class, so one can name a different record from the
        ''' other.
        ''' </summary>
        Private contactField As Contact
        
        Private contactIdField As String
        
        Private contractsSignedField As QueryResult
        
        Private countryField As String
        
        ''' <summary>
        ''' A User nested inside a User. XmlSerializer writes nested objects in full rather than as
        ''' references, so a graph where a user reaches itself through CreatedBy, LastModifiedBy or
        ''' Manager cannot be serialized and throws.
        ''' </summary>
        Private createdByField As User
        
        ''' <summary>
        ''' The creator's Id as text, stored separately from createdByField. Either can hold a value
        ''' while the other is Nothing, and both are written as they stand.
        ''' </summary>
        Private createdByIdField As String
        
        ''' <summary>
        ''' A Nothing here means HasValue is False. Whether CreatedDate appears in the XML at all is
        ''' decided by the flag field that follows, not by this field.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' False by default. Until it is set True, CreatedDate is left out of the XML whatever its
        ''' value.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private declinedEventRelationsField As QueryResult
        
        Private defaultGroupNotificationFrequencyField As String
        
        Private delegatedApproverIdField As String
        
        Private delegatedUsersField As QueryResult
        
        Private departmentField As String
        
        Private digestFrequencyField As String
        
        Private divisionField As String
        
        ''' <summary>
        ''' Stores the address text exactly as assigned. The setter does no trimming, case folding
        ''' or format check.
        ''' </summary>
        Private emailField As String
        
        Private emailEncodingKeyField As String
        
        ''' <summary>
        ''' The first Nullable(Of Boolean) field, defaulting to Nothing rather than False. Once its
        ''' flag is True, Nothing is written as a nil element and False as the text false, so the
        ''' two reach the service differently.
        ''' </summary>
        Private emailPreferencesAutoBccField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Linked to the value above only by name. XmlSerializer finds the flag through the
        ''' EmailPreferencesAutoBccSpecified property, not through this field.
        ''' </summary>
        Private emailPreferencesAutoBccFieldSpecified As Boolean
        
        Private emailPreferencesAutoBccStayInTouchField As System.Nullable(Of Boolean)
        
        Private emailPreferencesAutoBccStayInTouchFieldSpecified As Boolean
        
        Private emailPreferencesStayInTouchReminderField As System.Nullable(Of Boolean)
        
        Private emailPreferencesStayInTouchReminderFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as text rather than a number, so leading zeros and letters survive. A value of 007
        ''' is written as 007.
        ''' </summary>
        Private employeeNumberField As String
        
        Private eventRelationsField As QueryResult
        
        Private extensionField As String
        
        Private faxField As String
        
        Private federationIdentifierField As String
        
        Private feedSubscriptionsField As QueryResult
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private feedsField As QueryResult
        
        ''' <summary>
        ''' First and last name live in separate fields, and neither is joined into nameField by any
        ''' code here.
        ''' </summary>
        Private firstNameField As String
        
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
        
        ''' <summary>
        ''' Keeps the assigned DateTime unchanged, including its Kind, which later decides the zone
        ''' suffix in the written text.
        ''' </summary>
        Private lastLoginDateField As System.Nullable(Of Date)
        
        Private lastLoginDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested User, so instances can form chains of any depth, and writing walks the whole
        ''' chain.
        ''' </summary>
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
        ''' No range check is applied to coordinates anywhere in this class. Any Double, including
        ''' NaN or infinity, is stored and sent as given.
        ''' </summary>
        Private latitudeField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Starts False. A latitude stored in the field above, even 0.0, is not sent until this
        ''' turns True through LatitudeSpecified.
        ''' </summary>
        Private latitudeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Locale key kept as free text. It is not checked against any list here, and it is not
        ''' tied to languageLocaleKeyField.
        ''' </summary>
        Private localeSidKeyField As String
        
        ''' <summary>
        ''' Longitude store, default Nothing. While its flag is False, even a stored coordinate
        ''' stays off the wire.
        ''' </summary>
        Private longitudeField As System.Nullable(Of Double)
        
        Private longitudeFieldSpecified As Boolean
        
        Private managedUsersField As QueryResult
        
        ''' <summary>
        ''' Holding a User here lets code build a manager chain. Pointing an instance's manager at
        ''' itself is the shortest cycle, and XmlSerializer cannot write one.
        ''' </summary>
        Private managerField As User
        
        Private managerIdField As String
        
        Private mobilePhoneField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' An expiration time, stored with its Kind and gated by the flag field right after it.
        ''' </summary>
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
        ''' Holds a Profile object. profileIdField is stored apart and never derived from it.
        ''' </summary>
        Private profileField As Profile
        
        Private profileIdField As String
        
        Private receivesAdminInfoEmailsField As System.Nullable(Of Boolean)
        
        Private receivesAdminInfoEmailsFieldSpecified As Boolean
        
        Private receivesInfoEmailsField As System.Nullable(Of Boolean)
        
        Private receivesInfoEmailsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sender address and sender name are two plain strings with no tie to emailField.
        ''' </summary>
        Private senderEmailField As String
        
        Private senderNameField As String
        
        Private signatureField As String
        
        Private smallPhotoUrlField As String
        
        Private stateField As String
        
        Private stayInTouchNoteField As String
        
        Private stayInTouchSignatureField As String
        
        Private stayInTouchSubjectField As String
        
        Private streetField As String
        
        ''' <summary>
        ''' Modification stamp store, default Nothing. Like the other Date fields, it keeps whatever
        ''' Kind the assigned value had.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private timeZoneSidKeyField As String
        
        Private titleField As String
        
        Private undecidedEventRelationsField As QueryResult
        
        ''' <summary>
        ''' First of eight permission value fields. Each is followed directly by its own Boolean
        ''' flag field, so the eight elements are backed by 16 fields.
        ''' </summary>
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
        
        Private userPreferencesField As QueryResult
        
        ''' <summary>
        ''' First of 43 preference value fields. Each is followed by its own flag field, so 86
        ''' fields back these 43 elements, and resetting them all means touching every flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Renaming this element means changing its name in six places: this field, its flag field,
        ''' the value property, the flag property, and the two notification strings.
        ''' </summary>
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
        ''' Holds a UserRole object. userRoleIdField below is kept apart and never filled from it.
        ''' </summary>
        Private userRoleField As UserRole
        
        Private userRoleIdField As String
        
        Private userSitesField As QueryResult
        
        Private userTypeField As String
        
        ''' <summary>
        ''' The last field. Its element is written last in the sequence, at Order 144.
        ''' </summary>
        Private usernameField As String
        
        ''' <summary>
        ''' First element of this type's sequence. With IsNullable:=true, Nothing is written as an
        ''' element carrying xsi:nil="true", while an empty string is written as an empty element. A
        ''' reader can tell the two apart, so keep them distinct when building a record to send.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, IsNullable:=true)>  _
        Public Property AboutMe() As String
            Get
                ' Returns the stored reference unchanged. Strings are immutable, so a caller
                ' cannot alter this User through the returned value.
                Return Me.aboutMeField
            End Get
            Set
                ' The field is assigned before the notification is raised, so a handler that reads
                ' AboutMe sees the new value. Swapping the two lines would hand listeners the old
                ' one.
                Me.aboutMeField = value
                ' There is no equality check before this call. Assigning the same text again still
                ' raises a notification, and so does every element read during deserialization.
                Me.RaisePropertyChanged("AboutMe")
            End Set
        End Property
        
        ''' <summary>
        ''' A nested QueryResult element, not a list of records. What it holds is governed by the
        ''' QueryResult type. Nothing is written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, IsNullable:=true)>  _
        Public Property AcceptedEventRelations() As QueryResult
            Get
                ' Returns the same QueryResult object held in the field, not a copy. Changes made
                ' through it alter this User's data without calling the setter and without a
                ' notification for AcceptedEventRelations.
                Return Me.acceptedEventRelationsField
            End Get
            Set
                ' Replacing the object here only swaps the reference. The previously held
                ' QueryResult is not touched, and any other code holding it keeps its contents.
                Me.acceptedEventRelationsField = value
                Me.RaisePropertyChanged("AcceptedEventRelations")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 puts AccountId after AcceptedEventRelations (1) and before Address (3) in every
        ''' written record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, IsNullable:=true)>  _
        Public Property AccountId() As String
            Get
                Return Me.accountIdField
            End Get
            Set
                ' Any string is accepted, including Nothing and an empty string. The next line
                ' runs even when the new text equals the old.
                Me.accountIdField = value
                Me.RaisePropertyChanged("AccountId")
            End Set
        End Property
        
        ''' <summary>
        ''' The element is named Address after the property. Its content follows the address type's
        ''' own mapping, and Nothing is written as a nil Address element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, IsNullable:=true)>  _
        Public Property Address() As address
            Get
                ' Returns the held address object itself. Edits to its members bypass this setter
                ' and raise no notification named Address.
                Return Me.addressField
            End Get
            Set
                ' Replacing the object is the only way to make the Address notification fire.
                ' Changing a member of the existing object does not fire it.
                Me.addressField = value
                Me.RaisePropertyChanged("Address")
            End Set
        End Property
        
        ''' <summary>
        ''' Alias is a keyword in Visual Basic, so the brackets are needed to declare the property.
        ''' They are not part of the name: the element is written as Alias and the notification
        ''' string below is "Alias".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, IsNullable:=true)>  _
        Public Property [Alias]() As String
            Get
                Return Me.aliasField
            End Get
            Set
                ' The brackets belong to the property declaration only. The field assignment here
                ' is ordinary.
                Me.aliasField = value
                ' No brackets in this string, matching the property name as callers see it.
                Me.RaisePropertyChanged("Alias")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 sits between Alias (4) and CallCenterId (6). The nil-on-Nothing rule applies as
        ''' for the other QueryResult members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, IsNullable:=true)>  _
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
        ''' Order 6. A plain string with no check on its form, written as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, IsNullable:=true)>  _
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
        ''' City is a plain string at Order 7, unrelated to the nested Address object at Order 3.
        ''' Setting one leaves the other as it was, and both are written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, IsNullable:=true)>  _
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
        ''' Order 8, independent of AttachedContentDocuments at 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, IsNullable:=true)>  _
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
        ''' Order 9. The nickname is stored and sent exactly as given, with no uniqueness or length
        ''' check here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, IsNullable:=true)>  _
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
        ''' Order 10. Plain text, not tied to the Contact object at Order 11 or the account Id at
        ''' Order 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, IsNullable:=true)>  _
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
        ''' The property shares its name with its type. The element name comes from the property,
        ''' and the element's content is laid out by the Contact class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11, IsNullable:=true)>  _
        Public Property Contact() As Contact
            Get
                ' Returns the held Contact itself. Changes made through it skip the Contact
                ' notification.
                Return Me.contactField
            End Get
            Set
                ' Assigning a Contact does not change ContactId. If both are wanted in the XML,
                ' both must be set.
                Me.contactField = value
                Me.RaisePropertyChanged("Contact")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12 follows the nested Contact at 11. The Id is not read from Contact, so the two
        ''' may disagree in what is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, IsNullable:=true)>  _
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
        ''' Order 13. Its nil-on-Nothing treatment matches the other QueryResult members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13, IsNullable:=true)>  _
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
        ''' Country text at Order 14, independent of the Address object at Order 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14, IsNullable:=true)>  _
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
        ''' A nested User element written in full, including its own nested users. One level of
        ''' nesting on each side of a round trip is enough to grow the payload quickly. A user that
        ''' reaches itself through this chain makes serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15, IsNullable:=true)>  _
        Public Property CreatedBy() As User
            Get
                ' Returns the nested User itself, not a copy. Changing its properties changes what
                ' this record writes under CreatedBy.
                Return Me.createdByField
            End Get
            Set
                ' Assigning this same instance, as in u.CreatedBy = u, creates the shortest cycle,
                ' and a later write throws. Reading a response never builds such a cycle, because
                ' each nested User element becomes a new instance.
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent separately from CreatedBy. Nothing in this class keeps the Id and the nested object
        ''' consistent; each is written exactly as set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16, IsNullable:=true)>  _
        Public Property CreatedById() As String
            Get
                ' Returns only the Id text. Whether CreatedBy holds a User with the same Id is not
                ' checked.
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only while CreatedDateSpecified is True. The DateTime Kind decides the text
        ''' form: Utc gains a trailing Z, Local gains the machine's offset, and Unspecified carries
        ''' no zone at all. The same instant can thus be read differently depending on how the value
        ''' was built.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17, IsNullable:=true)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                ' Returns a copy of the Nullable value. HasValue tells whether a date is stored,
                ' but not whether it will be sent.
                Return Me.createdDateField
            End Get
            Set
                ' Setting a date does not touch CreatedDateSpecified. Code that wants the date
                ' written sets that flag as a separate step, and the flag raises its own
                ' notification.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag off the wire. XmlSerializer uses it by naming convention: on
        ''' write CreatedDate is emitted only when this returns True, and on read the flag is set
        ''' True whenever the element is present. Worked case: Specified True with CreatedDate
        ''' Nothing sends a nil CreatedDate element. Specified False with a value set sends nothing
        ''' for it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                ' XmlSerializer calls this getter while writing to decide whether the element at
                ' Order 17 is emitted.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own notification under the name
                ' "CreatedDateSpecified", separate from the one for the value.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil-on-Nothing rule as the other QueryResult members. There is no Specified flag
        ''' for reference types.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18, IsNullable:=true)>  _
        Public Property DeclinedEventRelations() As QueryResult
            Get
                ' Returns the held object, so changes made through it bypass the setter.
                Return Me.declinedEventRelationsField
            End Get
            Set
                ' Order 18. A nil element is written while this holds Nothing.
                Me.declinedEventRelationsField = value
                Me.RaisePropertyChanged("DeclinedEventRelations")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text on this side. No allowed values are enforced here; whatever string is set is
        ''' sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19, IsNullable:=true)>  _
        Public Property DefaultGroupNotificationFrequency() As String
            Get
                ' Returns the text as stored. No value list is applied on read either, so unknown
                ' strings from a response come through unchanged.
                Return Me.defaultGroupNotificationFrequencyField
            End Get
            Set
                Me.defaultGroupNotificationFrequencyField = value
                Me.RaisePropertyChanged("DefaultGroupNotificationFrequency")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 20. The approver Id is plain text, not tied to the DelegatedUsers result at 21.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20, IsNullable:=true)>  _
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
        ''' Order 21 follows DelegatedApproverId at 20. The two are separate stores.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21, IsNullable:=true)>  _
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
        ''' Order 22. Department text is written as given, or as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22, IsNullable:=true)>  _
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
        ''' Order 23. It gets the same free-text treatment as DefaultGroupNotificationFrequency at
        ''' Order 19, with no value list checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23, IsNullable:=true)>  _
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
        ''' Order 24. Division text comes right after DigestFrequency in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24, IsNullable:=true)>  _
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
        ''' Sent as given. No format check is made on this side, so an empty string goes out as an
        ''' empty element, not as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25, IsNullable:=true)>  _
        Public Property Email() As String
            Get
                ' Returns the stored text. Nothing and the empty string come back distinct, as
                ' they were assigned.
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("Email")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 26. An encoding key is kept as free text, with no check against known encodings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26, IsNullable:=true)>  _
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
        ''' First of the 61 Nullable(Of Boolean) members. Each stays off the wire until its
        ''' Specified companion is True. A value of False is still sent once the flag is set, so
        ''' leaving the flag False is the only way to send nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27, IsNullable:=true)>  _
        Public Property EmailPreferencesAutoBcc() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the Nullable value. Nothing here means no value is held, not
                ' False.
                Return Me.emailPreferencesAutoBccField
            End Get
            Set
                ' Setting this to True while the flag is still False writes nothing at Order 27.
                ' Setting EmailPreferencesAutoBccSpecified as well writes the element with the
                ' text true.
                Me.emailPreferencesAutoBccField = value
                Me.RaisePropertyChanged("EmailPreferencesAutoBcc")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates EmailPreferencesAutoBcc at Order 27. Setting the Boolean value alone does not set
        ''' this flag; callers must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EmailPreferencesAutoBccSpecified() As Boolean
            Get
                ' Returns only the flag. True with a Nothing value means a nil element at Order
                ' 27.
                Return Me.emailPreferencesAutoBccFieldSpecified
            End Get
            Set
                ' Assigning False after a read drops the element from the next write, even though
                ' the value field still holds what was read.
                Me.emailPreferencesAutoBccFieldSpecified = value
                Me.RaisePropertyChanged("EmailPreferencesAutoBccSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 28. Gated by its own flag, separate from the one for Order 27.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28, IsNullable:=true)>  _
        Public Property EmailPreferencesAutoBccStayInTouch() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy. Reading it does not touch the Specified flag.
                Return Me.emailPreferencesAutoBccStayInTouchField
            End Get
            Set
                ' The value changes here, but whether it is sent still depends on
                ' EmailPreferencesAutoBccStayInTouchSpecified.
                Me.emailPreferencesAutoBccStayInTouchField = value
                Me.RaisePropertyChanged("EmailPreferencesAutoBccStayInTouch")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 28. Reading a response sets this True whenever the element was present, even
        ''' if the element was nil.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EmailPreferencesAutoBccStayInTouchSpecified() As Boolean
            Get
                ' Returns whether Order 28 will be written.
                Return Me.emailPreferencesAutoBccStayInTouchFieldSpecified
            End Get
            Set
                ' The flag's notification name ends in Specified. A listener watching only the
                ' value's name misses flag changes.
                Me.emailPreferencesAutoBccStayInTouchFieldSpecified = value
                Me.RaisePropertyChanged("EmailPreferencesAutoBccStayInTouchSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 29, the last of the three email preference Booleans.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29, IsNullable:=true)>  _
        Public Property EmailPreferencesStayInTouchReminder() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored Nullable value.
                Return Me.emailPreferencesStayInTouchReminderField
            End Get
            Set
                ' As with every gated value here, assigning Nothing does not clear the flag. With
                ' the flag True, the next write sends nil.
                Me.emailPreferencesStayInTouchReminderField = value
                Me.RaisePropertyChanged("EmailPreferencesStayInTouchReminder")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 29. Left False, the reminder setting is omitted entirely rather than sent as
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EmailPreferencesStayInTouchReminderSpecified() As Boolean
            Get
                ' Returns the flag that gates Order 29.
                Return Me.emailPreferencesStayInTouchReminderFieldSpecified
            End Get
            Set
                ' Setting True with no value stored sends a nil reminder element.
                Me.emailPreferencesStayInTouchReminderFieldSpecified = value
                Me.RaisePropertyChanged("EmailPreferencesStayInTouchReminderSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 30. Kept as a string, so no numeric parsing or range check applies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30, IsNullable:=true)>  _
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
        ''' Order 31. EventRelations is separate from the accepted, declined and undecided
        ''' QueryResults at Orders 1, 18 and 87.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31, IsNullable:=true)>  _
        Public Property EventRelations() As QueryResult
            Get
                ' Returns the held object, not a copy.
                Return Me.eventRelationsField
            End Get
            Set
                Me.eventRelationsField = value
                Me.RaisePropertyChanged("EventRelations")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 32. Plain text, kept apart from Phone and MobilePhone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32, IsNullable:=true)>  _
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
        ''' Order 33. Fax text is written as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33, IsNullable:=true)>  _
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
        ''' Order 34. The identifier is kept as text and written unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34, IsNullable:=true)>  _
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
        ''' Orders 35 to 37 hold three separate QueryResult members. Each is written, or written as
        ''' nil, on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35, IsNullable:=true)>  _
        Public Property FeedSubscriptions() As QueryResult
            Get
                ' Returns the held object, so edits through it raise no FeedSubscriptions
                ' notification.
                Return Me.feedSubscriptionsField
            End Get
            Set
                Me.feedSubscriptionsField = value
                Me.RaisePropertyChanged("FeedSubscriptions")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 36. Independent of FeedSubscriptions at 35.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=36, IsNullable:=true)>  _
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
        ''' Feeds sits at 37, after FeedSubscriptionsForEntity at 36, because the Orders follow
        ''' case-sensitive ordinal name order, in which uppercase S sorts before lowercase s.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37, IsNullable:=true)>  _
        Public Property Feeds() As QueryResult
            Get
                ' Returns the held object, not a copy.
                Return Me.feedsField
            End Get
            Set
                Me.feedsField = value
                Me.RaisePropertyChanged("Feeds")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 38, well apart from LastName at 51 and Name at 62. The written order follows Order
        ''' values, not related meanings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38, IsNullable:=true)>  _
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
        ''' Order 39, gated by ForecastEnabledSpecified. Assigning Nothing while the flag is True
        ''' sends a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39, IsNullable:=true)>  _
        Public Property ForecastEnabled() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy. A new User returns Nothing here.
                Return Me.forecastEnabledField
            End Get
            Set
                ' Assigning a value leaves ForecastEnabledSpecified as it was, so a False flag
                ' still keeps Order 39 out of the XML.
                Me.forecastEnabledField = value
                Me.RaisePropertyChanged("ForecastEnabled")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether ForecastEnabled appears at all. There is no link to the value: clearing
        ''' the value does not clear this flag, and the reverse holds too.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ForecastEnabledSpecified() As Boolean
            Get
                ' Read by XmlSerializer while writing to decide on the element at Order 39.
                Return Me.forecastEnabledFieldSpecified
            End Get
            Set
                ' Set True by the reader whenever a response carries ForecastEnabled.
                Me.forecastEnabledFieldSpecified = value
                Me.RaisePropertyChanged("ForecastEnabledSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 40. FullPhotoUrl and SmallPhotoUrl at 78 are independent strings, and neither is
        ''' derived from the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40, IsNullable:=true)>  _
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
        ''' Order 41. Nothing here keeps memberships consistent with any other member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41, IsNullable:=true)>  _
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
        ''' Order 42. A new User never sends IsActive, because IsActiveSpecified starts False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=42, IsNullable:=true)>  _
        Public Property IsActive() As System.Nullable(Of Boolean)
            Get
                ' On a new User this returns Nothing, not False.
                Return Me.isActiveField
            End Get
            Set
                ' A typical send sets IsActive to False and IsActiveSpecified to True. With only
                ' the first step, no IsActive element appears at Order 42.
                Me.isActiveField = value
                Me.RaisePropertyChanged("IsActive")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for any IsActive value, True or False, to reach the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsActiveSpecified() As Boolean
            Get
                ' Returns the gate for Order 42.
                Return Me.isActiveFieldSpecified
            End Get
            Set
                ' Clearing this after a read keeps a read-back IsActive value from being sent
                ' again.
                Me.isActiveFieldSpecified = value
                Me.RaisePropertyChanged("IsActiveSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 43. It has the same pairing as IsActive, with its own separate flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43, IsNullable:=true)>  _
        Public Property IsBadged() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.isBadgedField
            End Get
            Set
                ' Storing a value does not make it appear in the XML on its own.
                Me.isBadgedField = value
                Me.RaisePropertyChanged("IsBadged")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates IsBadged at Order 43.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsBadgedSpecified() As Boolean
            Get
                ' Returns the gate for Order 43.
                Return Me.isBadgedFieldSpecified
            End Get
            Set
                ' Raises a notification named IsBadgedSpecified, distinct from the one for
                ' IsBadged.
                Me.isBadgedFieldSpecified = value
                Me.RaisePropertyChanged("IsBadgedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 44. Gated independently of IsPortalSelfRegistered at 45.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44, IsNullable:=true)>  _
        Public Property IsPortalEnabled() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy. Nothing means no value is held.
                Return Me.isPortalEnabledField
            End Get
            Set
                ' Assigning does not set IsPortalEnabledSpecified.
                Me.isPortalEnabledField = value
                Me.RaisePropertyChanged("IsPortalEnabled")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates IsPortalEnabled at Order 44.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsPortalEnabledSpecified() As Boolean
            Get
                ' Returns the gate for Order 44.
                Return Me.isPortalEnabledFieldSpecified
            End Get
            Set
                ' True makes the next write send the current IsPortalEnabled value, or nil when it
                ' is Nothing.
                Me.isPortalEnabledFieldSpecified = value
                Me.RaisePropertyChanged("IsPortalEnabledSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 45, the last of the four Is Booleans, at Orders 42 to 45.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=45, IsNullable:=true)>  _
        Public Property IsPortalSelfRegistered() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.isPortalSelfRegisteredField
            End Get
            Set
                ' The value changes here, and the flag stays as it was.
                Me.isPortalSelfRegisteredField = value
                Me.RaisePropertyChanged("IsPortalSelfRegistered")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates IsPortalSelfRegistered at Order 45.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsPortalSelfRegisteredSpecified() As Boolean
            Get
                ' Returns the gate for Order 45.
                Return Me.isPortalSelfRegisteredFieldSpecified
            End Get
            Set
                ' Set True by the reader when the element is present in a response.
                Me.isPortalSelfRegisteredFieldSpecified = value
                Me.RaisePropertyChanged("IsPortalSelfRegisteredSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 46 puts the language key ten places before LocaleSidKey at 56. The two are
        ''' separate strings with no link here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=46, IsNullable:=true)>  _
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
        ''' Same DateTime Kind rule as CreatedDate, and written only while LastLoginDateSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=47, IsNullable:=true)>  _
        Public Property LastLoginDate() As System.Nullable(Of Date)
            Get
                ' Returns a copy of the stored date, Kind included.
                Return Me.lastLoginDateField
            End Get
            Set
                ' Storing a login date does not set LastLoginDateSpecified.
                Me.lastLoginDateField = value
                Me.RaisePropertyChanged("LastLoginDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True by the reader when LastLoginDate arrives. Reusing a read-back User for a send
        ''' therefore echoes the value unless this is cleared.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastLoginDateSpecified() As Boolean
            Get
                ' Returns the gate for Order 47.
                Return Me.lastLoginDateFieldSpecified
            End Get
            Set
                ' Setting False before reusing a read-back record keeps the old login date out of
                ' the request.
                Me.lastLoginDateFieldSpecified = value
                Me.RaisePropertyChanged("LastLoginDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Another nested User. The same cycle rule applies as for CreatedBy and Manager.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=48, IsNullable:=true)>  _
        Public Property LastModifiedBy() As User
            Get
                ' Returns the nested User itself. Changes through it alter what this record
                ' writes.
                Return Me.lastModifiedByField
            End Get
            Set
                ' Assigning this instance or any user that leads back to it creates a cycle. The
                ' cycle only fails when the record is written.
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 49, written as plain text. It is not checked against LastModifiedBy at 48.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49, IsNullable:=true)>  _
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
        ''' Written only while LastModifiedDateSpecified is True. The Kind rule from CreatedDate
        ''' applies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=50, IsNullable:=true)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                ' Returns a copy of the stored Nullable value.
                Return Me.lastModifiedDateField
            End Get
            Set
                ' Changing the date leaves LastModifiedDateSpecified unchanged.
                Me.lastModifiedDateField = value
                Me.RaisePropertyChanged("LastModifiedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 50. A record read from the service comes back with this True if the element
        ''' was in the response.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastModifiedDateSpecified() As Boolean
            Get
                ' Returns the gate for Order 50.
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                ' Clearing this keeps a value that came back from a read out of the next request.
                Me.lastModifiedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastModifiedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 51. Plain text, separate from FirstName at 38 and Name at 62.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51, IsNullable:=true)>  _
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
        ''' Gated by LastPasswordChangeDateSpecified. The Kind of the DateTime decides the zone
        ''' suffix written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=52, IsNullable:=true)>  _
        Public Property LastPasswordChangeDate() As System.Nullable(Of Date)
            Get
                ' Returns a copy of the stored date.
                Return Me.lastPasswordChangeDateField
            End Get
            Set
                ' The flag that gates Order 52 is not touched here.
                Me.lastPasswordChangeDateField = value
                Me.RaisePropertyChanged("LastPasswordChangeDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 52.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastPasswordChangeDateSpecified() As Boolean
            Get
                ' Returns the gate for Order 52.
                Return Me.lastPasswordChangeDateFieldSpecified
            End Get
            Set
                ' True with a Nothing value writes a nil element at Order 52.
                Me.lastPasswordChangeDateFieldSpecified = value
                Me.RaisePropertyChanged("LastPasswordChangeDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Gated by LastReferencedDateSpecified, with the same Kind rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=53, IsNullable:=true)>  _
        Public Property LastReferencedDate() As System.Nullable(Of Date)
            Get
                ' Returns a copy of the stored date.
                Return Me.lastReferencedDateField
            End Get
            Set
                ' Order 53 stays unwritten until LastReferencedDateSpecified is True.
                Me.lastReferencedDateField = value
                Me.RaisePropertyChanged("LastReferencedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 53.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastReferencedDateSpecified() As Boolean
            Get
                ' Returns the gate for Order 53.
                Return Me.lastReferencedDateFieldSpecified
            End Get
            Set
                ' Set True by the reader when a response includes the element.
                Me.lastReferencedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastReferencedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Gated by LastViewedDateSpecified, with the same Kind rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=54, IsNullable:=true)>  _
        Public Property LastViewedDate() As System.Nullable(Of Date)
            Get
                ' Returns a copy of the stored date.
                Return Me.lastViewedDateField
            End Get
            Set
                ' Only the value changes here, and the Order 54 flag is left alone.
                Me.lastViewedDateField = value
                Me.RaisePropertyChanged("LastViewedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 54.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastViewedDateSpecified() As Boolean
            Get
                ' Returns the gate for Order 54.
                Return Me.lastViewedDateFieldSpecified
            End Get
            Set
                ' Left True on a read-back record, this sends the old value again.
                Me.lastViewedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastViewedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written with XmlConvert rules: NaN becomes "NaN" and infinities "INF" or "-INF". It is
        ''' sent only while LatitudeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=55, IsNullable:=true)>  _
        Public Property Latitude() As System.Nullable(Of Double)
            Get
                ' Returns a copy. Nothing means no coordinate is held, which differs from 0.0.
                Return Me.latitudeField
            End Get
            Set
                ' With LatitudeSpecified True, 45.5 is written as 45.5. With the flag False,
                ' nothing is written, even though the value stays stored.
                Me.latitudeField = value
                Me.RaisePropertyChanged("Latitude")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of LongitudeSpecified. Setting one coordinate's flag and not the other sends
        ''' half a position.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LatitudeSpecified() As Boolean
            Get
                ' Returns the gate for Order 55.
                Return Me.latitudeFieldSpecified
            End Get
            Set
                ' This changes only the latitude gate. The longitude gate keeps its own value.
                Me.latitudeFieldSpecified = value
                Me.RaisePropertyChanged("LatitudeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 56. A free-text key, not checked against any list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=56, IsNullable:=true)>  _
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
        ''' Same Double rules as Latitude. Nothing here checks that the two coordinates are both
        ''' present or within any range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=57, IsNullable:=true)>  _
        Public Property Longitude() As System.Nullable(Of Double)
            Get
                ' Returns a copy of the stored Double.
                Return Me.longitudeField
            End Get
            Set
                ' Setting a longitude does not set either coordinate's flag.
                Me.longitudeField = value
                Me.RaisePropertyChanged("Longitude")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Longitude at Order 57, and must be set apart from LatitudeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LongitudeSpecified() As Boolean
            Get
                ' Returns the gate for Order 57.
                Return Me.longitudeFieldSpecified
            End Get
            Set
                ' Setting both coordinate flags is needed to send a full position.
                Me.longitudeFieldSpecified = value
                Me.RaisePropertyChanged("LongitudeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 58 comes just before Manager at 59. The QueryResult here and the nested Manager
        ''' User are unrelated stores.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=58, IsNullable:=true)>  _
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
        ''' A nested User. A user whose Manager chain leads back to itself cannot be serialized;
        ''' XmlSerializer throws on the circular reference.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=59, IsNullable:=true)>  _
        Public Property Manager() As User
            Get
                ' Returns the nested User itself, not a copy.
                Return Me.managerField
            End Get
            Set
                ' A chain such as a.Manager = b and b.Manager = a only fails when the record is
                ' written, not when it is assigned.
                Me.managerField = value
                Me.RaisePropertyChanged("Manager")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent independently of Manager. Setting one does not update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=60, IsNullable:=true)>  _
        Public Property ManagerId() As String
            Get
                ' Returns the Id text alone. It is not checked against Manager.
                Return Me.managerIdField
            End Get
            Set
                Me.managerIdField = value
                Me.RaisePropertyChanged("ManagerId")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 61. MobilePhone and Phone at 68 are separate strings, and neither is copied into
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=61, IsNullable:=true)>  _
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
        ''' An ordinary nullable string element like the rest. Nothing here derives it from
        ''' FirstName or LastName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=62, IsNullable:=true)>  _
        Public Property Name() As String
            Get
                ' Returns only what was assigned or read. No name is built from FirstName or
                ' LastName.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        ''' <summary>
        ''' Gated by OfflinePdaTrialExpirationDateSpecified. The Kind rule from CreatedDate applies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=63, IsNullable:=true)>  _
        Public Property OfflinePdaTrialExpirationDate() As System.Nullable(Of Date)
            Get
                ' Returns a copy of the stored date.
                Return Me.offlinePdaTrialExpirationDateField
            End Get
            Set
                ' The Order 63 flag is not set by this assignment.
                Me.offlinePdaTrialExpirationDateField = value
                Me.RaisePropertyChanged("OfflinePdaTrialExpirationDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 63.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OfflinePdaTrialExpirationDateSpecified() As Boolean
            Get
                ' Returns the gate for Order 63.
                Return Me.offlinePdaTrialExpirationDateFieldSpecified
            End Get
            Set
                ' True makes Order 63 appear, as nil if no date is held.
                Me.offlinePdaTrialExpirationDateFieldSpecified = value
                Me.RaisePropertyChanged("OfflinePdaTrialExpirationDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Gated by OfflineTrialExpirationDateSpecified, with the same Kind rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=64, IsNullable:=true)>  _
        Public Property OfflineTrialExpirationDate() As System.Nullable(Of Date)
            Get
                ' Returns a copy of the stored date.
                Return Me.offlineTrialExpirationDateField
            End Get
            Set
                ' Only the value changes here, and Order 64 still needs its own flag.
                Me.offlineTrialExpirationDateField = value
                Me.RaisePropertyChanged("OfflineTrialExpirationDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 64.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OfflineTrialExpirationDateSpecified() As Boolean
            Get
                ' Returns the gate for Order 64.
                Return Me.offlineTrialExpirationDateFieldSpecified
            End Get
            Set
                ' Set True by the reader whenever Order 64 arrives.
                Me.offlineTrialExpirationDateFieldSpecified = value
                Me.RaisePropertyChanged("OfflineTrialExpirationDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 65. Separate from AttachedContentDocuments at 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=65, IsNullable:=true)>  _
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
        ''' Order 66. It comes before PermissionSetLicenseAssignments at 67 because it is a prefix
        ''' of that name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=66, IsNullable:=true)>  _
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
        ''' Order 67. Its own QueryResult, written as nil until set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=67, IsNullable:=true)>  _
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
        ''' Order 68. Plain text, written as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=68, IsNullable:=true)>  _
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
        ''' Order 69. Portal role kept as free text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=69, IsNullable:=true)>  _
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
        ''' Order 70. Postal code kept as text, so leading zeros survive, and a value such as 01234
        ''' is written as 01234.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=70, IsNullable:=true)>  _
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
        ''' Property and type share the name Profile. The element is named for the property, and its
        ''' content follows the Profile class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=71, IsNullable:=true)>  _
        Public Property Profile() As Profile
            Get
                ' Returns the held Profile itself. Changes through it raise no Profile
                ' notification.
                Return Me.profileField
            End Get
            Set
                ' Assigning a Profile does not update ProfileId.
                Me.profileField = value
                Me.RaisePropertyChanged("Profile")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as given. Nothing ties it to the nested Profile object above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=72, IsNullable:=true)>  _
        Public Property ProfileId() As String
            Get
                ' Returns the Id text alone. It is not compared with Profile.
                Return Me.profileIdField
            End Get
            Set
                Me.profileIdField = value
                Me.RaisePropertyChanged("ProfileId")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 73, gated by ReceivesAdminInfoEmailsSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=73, IsNullable:=true)>  _
        Public Property ReceivesAdminInfoEmails() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.receivesAdminInfoEmailsField
            End Get
            Set
                ' Storing a value does not include it in the XML until the flag is True.
                Me.receivesAdminInfoEmailsField = value
                Me.RaisePropertyChanged("ReceivesAdminInfoEmails")
            End Set
        End Property
        
        ''' <summary>
        ''' Leave False to omit the element. Set True to send the current value, including Nothing
        ''' as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReceivesAdminInfoEmailsSpecified() As Boolean
            Get
                ' Returns the gate for Order 73.
                Return Me.receivesAdminInfoEmailsFieldSpecified
            End Get
            Set
                ' Raises ReceivesAdminInfoEmailsSpecified, separate from the value's notification.
                Me.receivesAdminInfoEmailsFieldSpecified = value
                Me.RaisePropertyChanged("ReceivesAdminInfoEmailsSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 74, gated by ReceivesInfoEmailsSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=74, IsNullable:=true)>  _
        Public Property ReceivesInfoEmails() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.receivesInfoEmailsField
            End Get
            Set
                ' Order 74 is still omitted while its flag is False.
                Me.receivesInfoEmailsField = value
                Me.RaisePropertyChanged("ReceivesInfoEmails")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 74.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReceivesInfoEmailsSpecified() As Boolean
            Get
                ' Returns the gate for Order 74.
                Return Me.receivesInfoEmailsFieldSpecified
            End Get
            Set
                ' Set True on read when the element is present. Clearing it keeps the read value
                ' from going back out.
                Me.receivesInfoEmailsFieldSpecified = value
                Me.RaisePropertyChanged("ReceivesInfoEmailsSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 75. Plain text with no link to Email at 25.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=75, IsNullable:=true)>  _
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
        ''' Order 76. Sender name, written as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=76, IsNullable:=true)>  _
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
        ''' Order 77. Free text. XmlSerializer escapes XML-special characters such as ampersand and
        ''' angle brackets when writing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=77, IsNullable:=true)>  _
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
        ''' Order 78. Independent of FullPhotoUrl at 40.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=78, IsNullable:=true)>  _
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
        ''' Order 79. State text, separate from the Address object at 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=79, IsNullable:=true)>  _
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
        ''' Orders 80 to 82 hold three separate stay-in-touch strings. Each is written on its own,
        ''' as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=80, IsNullable:=true)>  _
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
        ''' Order 81. Independent of Signature at 77.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=81, IsNullable:=true)>  _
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
        ''' Order 82. The last stay-in-touch string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=82, IsNullable:=true)>  _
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
        ''' Order 83. Street text, separate from the Address object at 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=83, IsNullable:=true)>  _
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
        ''' Written only while SystemModstampSpecified is True, with the Kind rule from CreatedDate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=84, IsNullable:=true)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                ' Returns a copy of the stored stamp.
                Return Me.systemModstampField
            End Get
            Set
                ' The Order 84 flag is not touched by this assignment.
                Me.systemModstampField = value
                Me.RaisePropertyChanged("SystemModstamp")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True when a response carries SystemModstamp, so a read-back record will send it
        ''' again unless this is reset.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SystemModstampSpecified() As Boolean
            Get
                Return Me.systemModstampFieldSpecified
            End Get
            Set
                ' Setting False drops Order 84 from the next write while keeping the stored value.
                Me.systemModstampFieldSpecified = value
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 85. Time zone key kept as free text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=85, IsNullable:=true)>  _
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
        ''' Order 86. Title text, written as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=86, IsNullable:=true)>  _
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
        ''' Order 87. Its own QueryResult, separate from EventRelations at 31.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=87, IsNullable:=true)>  _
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
        ''' First of eight permission flags, Orders 88 to 95. Each is sent only when its Specified
        ''' companion is True. A permission left unflagged is absent from the XML, which is not the
        ''' same as sending False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=88, IsNullable:=true)>  _
        Public Property UserPermissionsAvantgoUser() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy. Nothing means no permission value is held.
                Return Me.userPermissionsAvantgoUserField
            End Get
            Set
                ' Storing True here sends nothing until UserPermissionsAvantgoUserSpecified is
                ' also True.
                Me.userPermissionsAvantgoUserField = value
                Me.RaisePropertyChanged("UserPermissionsAvantgoUser")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 88.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPermissionsAvantgoUserSpecified() As Boolean
            Get
                ' Returns the gate for Order 88.
                Return Me.userPermissionsAvantgoUserFieldSpecified
            End Get
            Set
                ' Raises its own Specified notification after the flag is stored.
                Me.userPermissionsAvantgoUserFieldSpecified = value
                Me.RaisePropertyChanged("UserPermissionsAvantgoUserSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 89. A separate gated Boolean.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=89, IsNullable:=true)>  _
        Public Property UserPermissionsCallCenterAutoLogin() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPermissionsCallCenterAutoLoginField
            End Get
            Set
                ' The value changes here, and the flag stays as it was.
                Me.userPermissionsCallCenterAutoLoginField = value
                Me.RaisePropertyChanged("UserPermissionsCallCenterAutoLogin")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 89.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPermissionsCallCenterAutoLoginSpecified() As Boolean
            Get
                ' Returns the gate for Order 89.
                Return Me.userPermissionsCallCenterAutoLoginFieldSpecified
            End Get
            Set
                ' True makes Order 89 appear, as nil when no value is held.
                Me.userPermissionsCallCenterAutoLoginFieldSpecified = value
                Me.RaisePropertyChanged("UserPermissionsCallCenterAutoLoginSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 90. It comes after CallCenterAutoLogin because Ca sorts before Ch.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=90, IsNullable:=true)>  _
        Public Property UserPermissionsChatterAnswersUser() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPermissionsChatterAnswersUserField
            End Get
            Set
                ' Assigning does not set the gate for Order 90.
                Me.userPermissionsChatterAnswersUserField = value
                Me.RaisePropertyChanged("UserPermissionsChatterAnswersUser")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 90.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPermissionsChatterAnswersUserSpecified() As Boolean
            Get
                ' Returns the gate for Order 90.
                Return Me.userPermissionsChatterAnswersUserFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 90 is present.
                Me.userPermissionsChatterAnswersUserFieldSpecified = value
                Me.RaisePropertyChanged("UserPermissionsChatterAnswersUserSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 91. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=91, IsNullable:=true)>  _
        Public Property UserPermissionsInteractionUser() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPermissionsInteractionUserField
            End Get
            Set
                ' Only the value changes, so Order 91 stays omitted while its flag is False.
                Me.userPermissionsInteractionUserField = value
                Me.RaisePropertyChanged("UserPermissionsInteractionUser")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 91.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPermissionsInteractionUserSpecified() As Boolean
            Get
                ' Returns the gate for Order 91.
                Return Me.userPermissionsInteractionUserFieldSpecified
            End Get
            Set
                ' Clearing this keeps a read-back value out of the next request.
                Me.userPermissionsInteractionUserFieldSpecified = value
                Me.RaisePropertyChanged("UserPermissionsInteractionUserSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 92. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=92, IsNullable:=true)>  _
        Public Property UserPermissionsMarketingUser() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPermissionsMarketingUserField
            End Get
            Set
                ' Storing False here is still omitted until the flag is True.
                Me.userPermissionsMarketingUserField = value
                Me.RaisePropertyChanged("UserPermissionsMarketingUser")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 92.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPermissionsMarketingUserSpecified() As Boolean
            Get
                ' Returns the gate for Order 92.
                Return Me.userPermissionsMarketingUserFieldSpecified
            End Get
            Set
                ' Raises its own notification, named with the Specified suffix.
                Me.userPermissionsMarketingUserFieldSpecified = value
                Me.RaisePropertyChanged("UserPermissionsMarketingUserSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 93. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=93, IsNullable:=true)>  _
        Public Property UserPermissionsMobileUser() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPermissionsMobileUserField
            End Get
            Set
                ' The gate for Order 93 is not touched here.
                Me.userPermissionsMobileUserField = value
                Me.RaisePropertyChanged("UserPermissionsMobileUser")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 93.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPermissionsMobileUserSpecified() As Boolean
            Get
                ' Returns the gate for Order 93.
                Return Me.userPermissionsMobileUserFieldSpecified
            End Get
            Set
                ' True with Nothing stored writes a nil element.
                Me.userPermissionsMobileUserFieldSpecified = value
                Me.RaisePropertyChanged("UserPermissionsMobileUserSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 94. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=94, IsNullable:=true)>  _
        Public Property UserPermissionsOfflineUser() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPermissionsOfflineUserField
            End Get
            Set
                ' Only the value changes here.
                Me.userPermissionsOfflineUserField = value
                Me.RaisePropertyChanged("UserPermissionsOfflineUser")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 94.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPermissionsOfflineUserSpecified() As Boolean
            Get
                ' Returns the gate for Order 94.
                Return Me.userPermissionsOfflineUserFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 94 is present.
                Me.userPermissionsOfflineUserFieldSpecified = value
                Me.RaisePropertyChanged("UserPermissionsOfflineUserSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 95, the last permission element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=95, IsNullable:=true)>  _
        Public Property UserPermissionsSFContentUser() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPermissionsSFContentUserField
            End Get
            Set
                ' The value changes, but Order 95 still needs its own flag.
                Me.userPermissionsSFContentUserField = value
                Me.RaisePropertyChanged("UserPermissionsSFContentUser")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 95, the last permission flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPermissionsSFContentUserSpecified() As Boolean
            Get
                ' Returns the gate for Order 95.
                Return Me.userPermissionsSFContentUserFieldSpecified
            End Get
            Set
                ' Setting all eight permission flags True writes eight elements, Orders 88 to 95,
                ' each as nil where no value is held.
                Me.userPermissionsSFContentUserFieldSpecified = value
                Me.RaisePropertyChanged("UserPermissionsSFContentUserSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Despite the name, this is a nested QueryResult with no Specified flag. It differs from
        ''' the UserPreferences Boolean members that follow, which are individually gated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=96, IsNullable:=true)>  _
        Public Property UserPreferences() As QueryResult
            Get
                ' Returns the held object itself. Changes through it raise no UserPreferences
                ' notification.
                Return Me.userPreferencesField
            End Get
            Set
                ' Replacing this QueryResult has no effect on any of the 43 preference Booleans
                ' that follow.
                Me.userPreferencesField = value
                Me.RaisePropertyChanged("UserPreferences")
            End Set
        End Property
        
        ''' <summary>
        ''' Start of 43 preference Booleans, Orders 97 to 139. Every one is omitted unless its own
        ''' Specified flag is True. A fresh User sends none of them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=97, IsNullable:=true)>  _
        Public Property UserPreferencesActivityRemindersPopup() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy. A new User gives Nothing.
                Return Me.userPreferencesActivityRemindersPopupField
            End Get
            Set
                ' Storing a value does not set the Order 97 flag.
                Me.userPreferencesActivityRemindersPopupField = value
                Me.RaisePropertyChanged("UserPreferencesActivityRemindersPopup")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 97.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesActivityRemindersPopupSpecified() As Boolean
            Get
                ' Returns the gate for Order 97.
                Return Me.userPreferencesActivityRemindersPopupFieldSpecified
            End Get
            Set
                ' Raises its own notification after the flag is stored.
                Me.userPreferencesActivityRemindersPopupFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesActivityRemindersPopupSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 98. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=98, IsNullable:=true)>  _
        Public Property UserPreferencesApexPagesDeveloperMode() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesApexPagesDeveloperModeField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesApexPagesDeveloperModeField = value
                Me.RaisePropertyChanged("UserPreferencesApexPagesDeveloperMode")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 98.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesApexPagesDeveloperModeSpecified() As Boolean
            Get
                ' Returns the gate for Order 98.
                Return Me.userPreferencesApexPagesDeveloperModeFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 98 is present.
                Me.userPreferencesApexPagesDeveloperModeFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesApexPagesDeveloperModeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The name is used exactly as it stands, and the element name must match it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=99, IsNullable:=true)>  _
        Public Property UserPreferencesDisCommentAfterLikeEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisCommentAfterLikeEmailField
            End Get
            Set
                ' The Order 99 flag is left unchanged.
                Me.userPreferencesDisCommentAfterLikeEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisCommentAfterLikeEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 99.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisCommentAfterLikeEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 99.
                Return Me.userPreferencesDisCommentAfterLikeEmailFieldSpecified
            End Get
            Set
                ' True with Nothing stored sends a nil element.
                Me.userPreferencesDisCommentAfterLikeEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisCommentAfterLikeEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 100. The Dis names at 99 to 101 precede the Disable names at 102 onward, because
        ''' uppercase letters sort before lowercase ones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=100, IsNullable:=true)>  _
        Public Property UserPreferencesDisMentionsCommentEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisMentionsCommentEmailField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesDisMentionsCommentEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisMentionsCommentEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 100.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisMentionsCommentEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 100.
                Return Me.userPreferencesDisMentionsCommentEmailFieldSpecified
            End Get
            Set
                ' Clearing this keeps a read-back value out of the next request.
                Me.userPreferencesDisMentionsCommentEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisMentionsCommentEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 101. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=101, IsNullable:=true)>  _
        Public Property UserPreferencesDisProfPostCommentEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisProfPostCommentEmailField
            End Get
            Set
                ' The value is stored, and the flag for Order 101 stays as it was.
                Me.userPreferencesDisProfPostCommentEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisProfPostCommentEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 101.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisProfPostCommentEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 101.
                Return Me.userPreferencesDisProfPostCommentEmailFieldSpecified
            End Get
            Set
                ' Raises its own notification after storing the flag.
                Me.userPreferencesDisProfPostCommentEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisProfPostCommentEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 102, the first of twelve Disable preferences, at Orders 102 to 113.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=102, IsNullable:=true)>  _
        Public Property UserPreferencesDisableAllFeedsEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableAllFeedsEmailField
            End Get
            Set
                ' Storing a value does not set the Order 102 flag.
                Me.userPreferencesDisableAllFeedsEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableAllFeedsEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 102.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableAllFeedsEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 102.
                Return Me.userPreferencesDisableAllFeedsEmailFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 102 is present.
                Me.userPreferencesDisableAllFeedsEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableAllFeedsEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 103. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=103, IsNullable:=true)>  _
        Public Property UserPreferencesDisableBookmarkEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableBookmarkEmailField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesDisableBookmarkEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableBookmarkEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 103.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableBookmarkEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 103.
                Return Me.userPreferencesDisableBookmarkEmailFieldSpecified
            End Get
            Set
                ' True with Nothing stored sends nil.
                Me.userPreferencesDisableBookmarkEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableBookmarkEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 104. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=104, IsNullable:=true)>  _
        Public Property UserPreferencesDisableChangeCommentEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableChangeCommentEmailField
            End Get
            Set
                ' The Order 104 flag is left as it was.
                Me.userPreferencesDisableChangeCommentEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableChangeCommentEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 104.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableChangeCommentEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 104.
                Return Me.userPreferencesDisableChangeCommentEmailFieldSpecified
            End Get
            Set
                ' Clearing this drops Order 104 from the next write.
                Me.userPreferencesDisableChangeCommentEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableChangeCommentEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 105. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=105, IsNullable:=true)>  _
        Public Property UserPreferencesDisableEndorsementEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableEndorsementEmailField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesDisableEndorsementEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableEndorsementEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 105.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableEndorsementEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 105.
                Return Me.userPreferencesDisableEndorsementEmailFieldSpecified
            End Get
            Set
                ' Raises its own Specified notification.
                Me.userPreferencesDisableEndorsementEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableEndorsementEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 106. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=106, IsNullable:=true)>  _
        Public Property UserPreferencesDisableFileShareNotificationsForApi() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableFileShareNotificationsForApiField
            End Get
            Set
                ' The flag for Order 106 is not touched.
                Me.userPreferencesDisableFileShareNotificationsForApiField = value
                Me.RaisePropertyChanged("UserPreferencesDisableFileShareNotificationsForApi")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 106.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableFileShareNotificationsForApiSpecified() As Boolean
            Get
                ' Returns the gate for Order 106.
                Return Me.userPreferencesDisableFileShareNotificationsForApiFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 106 arrives.
                Me.userPreferencesDisableFileShareNotificationsForApiFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableFileShareNotificationsForApiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 107. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=107, IsNullable:=true)>  _
        Public Property UserPreferencesDisableFollowersEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableFollowersEmailField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesDisableFollowersEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableFollowersEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 107.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableFollowersEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 107.
                Return Me.userPreferencesDisableFollowersEmailFieldSpecified
            End Get
            Set
                ' True with Nothing stored writes nil.
                Me.userPreferencesDisableFollowersEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableFollowersEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 108. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=108, IsNullable:=true)>  _
        Public Property UserPreferencesDisableLaterCommentEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableLaterCommentEmailField
            End Get
            Set
                ' The Order 108 flag stays as it was.
                Me.userPreferencesDisableLaterCommentEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableLaterCommentEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 108.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableLaterCommentEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 108.
                Return Me.userPreferencesDisableLaterCommentEmailFieldSpecified
            End Get
            Set
                ' Clearing this keeps a read-back value out of the request.
                Me.userPreferencesDisableLaterCommentEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableLaterCommentEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 109. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=109, IsNullable:=true)>  _
        Public Property UserPreferencesDisableLikeEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableLikeEmailField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesDisableLikeEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableLikeEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 109.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableLikeEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 109.
                Return Me.userPreferencesDisableLikeEmailFieldSpecified
            End Get
            Set
                ' Raises its own Specified notification.
                Me.userPreferencesDisableLikeEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableLikeEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 110. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=110, IsNullable:=true)>  _
        Public Property UserPreferencesDisableMentionsPostEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableMentionsPostEmailField
            End Get
            Set
                ' The flag for Order 110 is not touched.
                Me.userPreferencesDisableMentionsPostEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableMentionsPostEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 110.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableMentionsPostEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 110.
                Return Me.userPreferencesDisableMentionsPostEmailFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 110 arrives.
                Me.userPreferencesDisableMentionsPostEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableMentionsPostEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 111. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=111, IsNullable:=true)>  _
        Public Property UserPreferencesDisableMessageEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableMessageEmailField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesDisableMessageEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableMessageEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 111.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableMessageEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 111.
                Return Me.userPreferencesDisableMessageEmailFieldSpecified
            End Get
            Set
                ' True with Nothing stored writes nil.
                Me.userPreferencesDisableMessageEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableMessageEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 112. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=112, IsNullable:=true)>  _
        Public Property UserPreferencesDisableProfilePostEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableProfilePostEmailField
            End Get
            Set
                ' The Order 112 flag stays as it was.
                Me.userPreferencesDisableProfilePostEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableProfilePostEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 112.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableProfilePostEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 112.
                Return Me.userPreferencesDisableProfilePostEmailFieldSpecified
            End Get
            Set
                ' Clearing this drops Order 112 from the next write.
                Me.userPreferencesDisableProfilePostEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableProfilePostEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 113, the last of the Disable preferences.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=113, IsNullable:=true)>  _
        Public Property UserPreferencesDisableSharePostEmail() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesDisableSharePostEmailField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesDisableSharePostEmailField = value
                Me.RaisePropertyChanged("UserPreferencesDisableSharePostEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 113.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesDisableSharePostEmailSpecified() As Boolean
            Get
                ' Returns the gate for Order 113.
                Return Me.userPreferencesDisableSharePostEmailFieldSpecified
            End Get
            Set
                ' Raises its own Specified notification.
                Me.userPreferencesDisableSharePostEmailFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesDisableSharePostEmailSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 114. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=114, IsNullable:=true)>  _
        Public Property UserPreferencesEnableAutoSubForFeeds() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesEnableAutoSubForFeedsField
            End Get
            Set
                ' The flag for Order 114 is not touched.
                Me.userPreferencesEnableAutoSubForFeedsField = value
                Me.RaisePropertyChanged("UserPreferencesEnableAutoSubForFeeds")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 114.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesEnableAutoSubForFeedsSpecified() As Boolean
            Get
                ' Returns the gate for Order 114.
                Return Me.userPreferencesEnableAutoSubForFeedsFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 114 arrives.
                Me.userPreferencesEnableAutoSubForFeedsFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesEnableAutoSubForFeedsSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 115. It is unrelated to the task reminder default at Order 139.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=115, IsNullable:=true)>  _
        Public Property UserPreferencesEventRemindersCheckboxDefault() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesEventRemindersCheckboxDefaultField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesEventRemindersCheckboxDefaultField = value
                Me.RaisePropertyChanged("UserPreferencesEventRemindersCheckboxDefault")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 115.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesEventRemindersCheckboxDefaultSpecified() As Boolean
            Get
                ' Returns the gate for Order 115.
                Return Me.userPreferencesEventRemindersCheckboxDefaultFieldSpecified
            End Get
            Set
                ' True with Nothing stored writes nil.
                Me.userPreferencesEventRemindersCheckboxDefaultFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesEventRemindersCheckboxDefaultSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 116. HideCSN names come before HideChatter at 118 because uppercase S sorts before
        ''' lowercase h in ordinal order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=116, IsNullable:=true)>  _
        Public Property UserPreferencesHideCSNDesktopTask() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesHideCSNDesktopTaskField
            End Get
            Set
                ' The Order 116 flag stays as it was.
                Me.userPreferencesHideCSNDesktopTaskField = value
                Me.RaisePropertyChanged("UserPreferencesHideCSNDesktopTask")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 116.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesHideCSNDesktopTaskSpecified() As Boolean
            Get
                ' Returns the gate for Order 116.
                Return Me.userPreferencesHideCSNDesktopTaskFieldSpecified
            End Get
            Set
                ' Clearing this keeps a read-back value out of the request.
                Me.userPreferencesHideCSNDesktopTaskFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesHideCSNDesktopTaskSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 117. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=117, IsNullable:=true)>  _
        Public Property UserPreferencesHideCSNGetChatterMobileTask() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesHideCSNGetChatterMobileTaskField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesHideCSNGetChatterMobileTaskField = value
                Me.RaisePropertyChanged("UserPreferencesHideCSNGetChatterMobileTask")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 117.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesHideCSNGetChatterMobileTaskSpecified() As Boolean
            Get
                ' Returns the gate for Order 117.
                Return Me.userPreferencesHideCSNGetChatterMobileTaskFieldSpecified
            End Get
            Set
                ' Raises its own Specified notification.
                Me.userPreferencesHideCSNGetChatterMobileTaskFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesHideCSNGetChatterMobileTaskSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 118. Gated separately from the second splash flag at 120.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=118, IsNullable:=true)>  _
        Public Property UserPreferencesHideChatterOnboardingSplash() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesHideChatterOnboardingSplashField
            End Get
            Set
                ' The flag for Order 118 is not touched.
                Me.userPreferencesHideChatterOnboardingSplashField = value
                Me.RaisePropertyChanged("UserPreferencesHideChatterOnboardingSplash")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 118.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesHideChatterOnboardingSplashSpecified() As Boolean
            Get
                ' Returns the gate for Order 118.
                Return Me.userPreferencesHideChatterOnboardingSplashFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 118 arrives.
                Me.userPreferencesHideChatterOnboardingSplashFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesHideChatterOnboardingSplashSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 119. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=119, IsNullable:=true)>  _
        Public Property UserPreferencesHideS1BrowserUI() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesHideS1BrowserUIField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesHideS1BrowserUIField = value
                Me.RaisePropertyChanged("UserPreferencesHideS1BrowserUI")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 119.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesHideS1BrowserUISpecified() As Boolean
            Get
                ' Returns the gate for Order 119.
                Return Me.userPreferencesHideS1BrowserUIFieldSpecified
            End Get
            Set
                ' True with Nothing stored writes nil.
                Me.userPreferencesHideS1BrowserUIFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesHideS1BrowserUISpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 120. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=120, IsNullable:=true)>  _
        Public Property UserPreferencesHideSecondChatterOnboardingSplash() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesHideSecondChatterOnboardingSplashField
            End Get
            Set
                ' The Order 120 flag stays as it was.
                Me.userPreferencesHideSecondChatterOnboardingSplashField = value
                Me.RaisePropertyChanged("UserPreferencesHideSecondChatterOnboardingSplash")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 120.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesHideSecondChatterOnboardingSplashSpecified() As Boolean
            Get
                ' Returns the gate for Order 120.
                Return Me.userPreferencesHideSecondChatterOnboardingSplashFieldSpecified
            End Get
            Set
                ' Clearing this drops Order 120 from the next write.
                Me.userPreferencesHideSecondChatterOnboardingSplashFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesHideSecondChatterOnboardingSplashSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 121. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=121, IsNullable:=true)>  _
        Public Property UserPreferencesReminderSoundOff() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesReminderSoundOffField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesReminderSoundOffField = value
                Me.RaisePropertyChanged("UserPreferencesReminderSoundOff")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 121.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesReminderSoundOffSpecified() As Boolean
            Get
                ' Returns the gate for Order 121.
                Return Me.userPreferencesReminderSoundOffFieldSpecified
            End Get
            Set
                ' Raises its own Specified notification.
                Me.userPreferencesReminderSoundOffFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesReminderSoundOffSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' First of 17 visibility flags, Orders 122 to 138. Each is gated separately, so sending
        ''' one leaves the others out unless their flags are also set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=122, IsNullable:=true)>  _
        Public Property UserPreferencesShowCityToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowCityToExternalUsersField
            End Get
            Set
                ' The Order 122 flag is not touched.
                Me.userPreferencesShowCityToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowCityToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 122.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowCityToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 122.
                Return Me.userPreferencesShowCityToExternalUsersFieldSpecified
            End Get
            Set
                ' Setting all 17 visibility flags True writes 17 elements, Orders 122 to 138, each
                ' as nil where no value is held.
                Me.userPreferencesShowCityToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowCityToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 123. The guest-user flag is separate from the external-user flag for the same item
        ''' at 122.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=123, IsNullable:=true)>  _
        Public Property UserPreferencesShowCityToGuestUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowCityToGuestUsersField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesShowCityToGuestUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowCityToGuestUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 123.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowCityToGuestUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 123.
                Return Me.userPreferencesShowCityToGuestUsersFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 123 arrives.
                Me.userPreferencesShowCityToGuestUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowCityToGuestUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 124. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=124, IsNullable:=true)>  _
        Public Property UserPreferencesShowCountryToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowCountryToExternalUsersField
            End Get
            Set
                ' The flag for Order 124 stays as it was.
                Me.userPreferencesShowCountryToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowCountryToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 124.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowCountryToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 124.
                Return Me.userPreferencesShowCountryToExternalUsersFieldSpecified
            End Get
            Set
                ' True with Nothing stored writes nil.
                Me.userPreferencesShowCountryToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowCountryToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 125. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=125, IsNullable:=true)>  _
        Public Property UserPreferencesShowCountryToGuestUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowCountryToGuestUsersField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesShowCountryToGuestUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowCountryToGuestUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 125.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowCountryToGuestUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 125.
                Return Me.userPreferencesShowCountryToGuestUsersFieldSpecified
            End Get
            Set
                ' Clearing this keeps a read-back value out of the request.
                Me.userPreferencesShowCountryToGuestUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowCountryToGuestUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 126. There is no guest-user counterpart for this item in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=126, IsNullable:=true)>  _
        Public Property UserPreferencesShowEmailToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowEmailToExternalUsersField
            End Get
            Set
                ' The Order 126 flag is not touched.
                Me.userPreferencesShowEmailToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowEmailToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 126.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowEmailToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 126.
                Return Me.userPreferencesShowEmailToExternalUsersFieldSpecified
            End Get
            Set
                ' Raises its own Specified notification.
                Me.userPreferencesShowEmailToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowEmailToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 127. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=127, IsNullable:=true)>  _
        Public Property UserPreferencesShowFaxToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowFaxToExternalUsersField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesShowFaxToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowFaxToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 127.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowFaxToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 127.
                Return Me.userPreferencesShowFaxToExternalUsersFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 127 arrives.
                Me.userPreferencesShowFaxToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowFaxToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 128. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=128, IsNullable:=true)>  _
        Public Property UserPreferencesShowManagerToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowManagerToExternalUsersField
            End Get
            Set
                ' The flag for Order 128 stays as it was.
                Me.userPreferencesShowManagerToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowManagerToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 128.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowManagerToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 128.
                Return Me.userPreferencesShowManagerToExternalUsersFieldSpecified
            End Get
            Set
                ' True with Nothing stored writes nil.
                Me.userPreferencesShowManagerToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowManagerToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 129. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=129, IsNullable:=true)>  _
        Public Property UserPreferencesShowMobilePhoneToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowMobilePhoneToExternalUsersField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesShowMobilePhoneToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowMobilePhoneToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 129.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowMobilePhoneToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 129.
                Return Me.userPreferencesShowMobilePhoneToExternalUsersFieldSpecified
            End Get
            Set
                ' Clearing this drops Order 129 from the next write.
                Me.userPreferencesShowMobilePhoneToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowMobilePhoneToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 130. Gated separately from the guest flag at 131.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=130, IsNullable:=true)>  _
        Public Property UserPreferencesShowPostalCodeToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowPostalCodeToExternalUsersField
            End Get
            Set
                ' The Order 130 flag is not touched.
                Me.userPreferencesShowPostalCodeToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowPostalCodeToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 130.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowPostalCodeToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 130.
                Return Me.userPreferencesShowPostalCodeToExternalUsersFieldSpecified
            End Get
            Set
                ' Raises its own Specified notification.
                Me.userPreferencesShowPostalCodeToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowPostalCodeToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 131. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=131, IsNullable:=true)>  _
        Public Property UserPreferencesShowPostalCodeToGuestUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowPostalCodeToGuestUsersField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesShowPostalCodeToGuestUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowPostalCodeToGuestUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 131.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowPostalCodeToGuestUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 131.
                Return Me.userPreferencesShowPostalCodeToGuestUsersFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 131 arrives.
                Me.userPreferencesShowPostalCodeToGuestUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowPostalCodeToGuestUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 132. It comes after PostalCode because Po sorts before Pr.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=132, IsNullable:=true)>  _
        Public Property UserPreferencesShowProfilePicToGuestUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowProfilePicToGuestUsersField
            End Get
            Set
                ' The flag for Order 132 stays as it was.
                Me.userPreferencesShowProfilePicToGuestUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowProfilePicToGuestUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 132.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowProfilePicToGuestUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 132.
                Return Me.userPreferencesShowProfilePicToGuestUsersFieldSpecified
            End Get
            Set
                ' True with Nothing stored writes nil.
                Me.userPreferencesShowProfilePicToGuestUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowProfilePicToGuestUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 133. Gated separately from the guest flag at 134.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=133, IsNullable:=true)>  _
        Public Property UserPreferencesShowStateToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowStateToExternalUsersField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesShowStateToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowStateToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 133.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowStateToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 133.
                Return Me.userPreferencesShowStateToExternalUsersFieldSpecified
            End Get
            Set
                ' Clearing this keeps a read-back value out of the request.
                Me.userPreferencesShowStateToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowStateToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 134. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=134, IsNullable:=true)>  _
        Public Property UserPreferencesShowStateToGuestUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowStateToGuestUsersField
            End Get
            Set
                ' The Order 134 flag is not touched.
                Me.userPreferencesShowStateToGuestUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowStateToGuestUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 134.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowStateToGuestUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 134.
                Return Me.userPreferencesShowStateToGuestUsersFieldSpecified
            End Get
            Set
                ' Raises its own Specified notification.
                Me.userPreferencesShowStateToGuestUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowStateToGuestUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 135. It follows the State flags because Sta sorts before Str.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=135, IsNullable:=true)>  _
        Public Property UserPreferencesShowStreetAddressToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowStreetAddressToExternalUsersField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesShowStreetAddressToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowStreetAddressToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 135.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowStreetAddressToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 135.
                Return Me.userPreferencesShowStreetAddressToExternalUsersFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 135 arrives.
                Me.userPreferencesShowStreetAddressToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowStreetAddressToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 136. Gated separately from the guest flag at 137.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=136, IsNullable:=true)>  _
        Public Property UserPreferencesShowTitleToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowTitleToExternalUsersField
            End Get
            Set
                ' The flag for Order 136 stays as it was.
                Me.userPreferencesShowTitleToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowTitleToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 136.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowTitleToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 136.
                Return Me.userPreferencesShowTitleToExternalUsersFieldSpecified
            End Get
            Set
                ' True with Nothing stored writes nil.
                Me.userPreferencesShowTitleToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowTitleToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 137. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=137, IsNullable:=true)>  _
        Public Property UserPreferencesShowTitleToGuestUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowTitleToGuestUsersField
            End Get
            Set
                ' Only the value changes here.
                Me.userPreferencesShowTitleToGuestUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowTitleToGuestUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 137.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowTitleToGuestUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 137.
                Return Me.userPreferencesShowTitleToGuestUsersFieldSpecified
            End Get
            Set
                ' Clearing this drops Order 137 from the next write.
                Me.userPreferencesShowTitleToGuestUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowTitleToGuestUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 138. Gated separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=138, IsNullable:=true)>  _
        Public Property UserPreferencesShowWorkPhoneToExternalUsers() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesShowWorkPhoneToExternalUsersField
            End Get
            Set
                ' The Order 138 flag is not touched.
                Me.userPreferencesShowWorkPhoneToExternalUsersField = value
                Me.RaisePropertyChanged("UserPreferencesShowWorkPhoneToExternalUsers")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 138, the last visibility flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesShowWorkPhoneToExternalUsersSpecified() As Boolean
            Get
                ' Returns the gate for Order 138.
                Return Me.userPreferencesShowWorkPhoneToExternalUsersFieldSpecified
            End Get
            Set
                ' Raises its own Specified notification.
                Me.userPreferencesShowWorkPhoneToExternalUsersFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesShowWorkPhoneToExternalUsersSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 139 follows the Show flags, since T sorts after S.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=139, IsNullable:=true)>  _
        Public Property UserPreferencesTaskRemindersCheckboxDefault() As System.Nullable(Of Boolean)
            Get
                ' Returns a copy of the stored value.
                Return Me.userPreferencesTaskRemindersCheckboxDefaultField
            End Get
            Set
                ' Only the value changes here, and the flag for Order 139 stays as it was.
                Me.userPreferencesTaskRemindersCheckboxDefaultField = value
                Me.RaisePropertyChanged("UserPreferencesTaskRemindersCheckboxDefault")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates Order 139, the last gated element in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UserPreferencesTaskRemindersCheckboxDefaultSpecified() As Boolean
            Get
                ' Returns the gate for Order 139.
                Return Me.userPreferencesTaskRemindersCheckboxDefaultFieldSpecified
            End Get
            Set
                ' Set True by the reader when Order 139 arrives, like every other flag in the
                ' class.
                Me.userPreferencesTaskRemindersCheckboxDefaultFieldSpecified = value
                Me.RaisePropertyChanged("UserPreferencesTaskRemindersCheckboxDefaultSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Property and type share the name UserRole. The element is named for the property, and
        ''' Nothing is written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=140, IsNullable:=true)>  _
        Public Property UserRole() As UserRole
            Get
                ' Returns the held UserRole itself. Changes through it raise no UserRole
                ' notification.
                Return Me.userRoleField
            End Get
            Set
                ' Assigning a role object does not update UserRoleId.
                Me.userRoleField = value
                Me.RaisePropertyChanged("UserRole")
            End Set
        End Property
        
        ''' <summary>
        ''' Written independently of the nested UserRole object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=141, IsNullable:=true)>  _
        Public Property UserRoleId() As String
            Get
                ' Returns the Id text alone. It is not compared with UserRole.
                Return Me.userRoleIdField
            End Get
            Set
                Me.userRoleIdField = value
                Me.RaisePropertyChanged("UserRoleId")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 142. Its own QueryResult, nil until assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=142, IsNullable:=true)>  _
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
        ''' UserType sits at 143, ahead of Username at 144, because uppercase T sorts before
        ''' lowercase n in ordinal order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=143, IsNullable:=true)>  _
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
        ''' Highest Order, 144. Every serialized member here has an Order, as XmlSerializer requires
        ''' once any member uses one. A new element must take a free value, and placing it
        ''' mid-sequence means renumbering every later member to keep the written order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=144, IsNullable:=true)>  _
        Public Property Username() As String
            Get
                ' Returns the stored text, or Nothing on a new User.
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
                ' As with every setter here, the notification follows the assignment and fires
                ' even when the value is unchanged.
                Me.RaisePropertyChanged("Username")
            End Set
        End Property
    End Class
    
End Namespace
