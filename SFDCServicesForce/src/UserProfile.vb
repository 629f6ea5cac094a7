' Carries one user profile record between this program and a SOAP service whose types live in the
' urn:sobject.enterprise.soap.sforce.com namespace, as plain data that XmlSerializer turns into
' XML and back. Each public property sits over one private field: the getter hands back the field
' as stored, and the setter stores the new value, then calls the inherited RaisePropertyChanged
' with the property's own name. Writing walks the 75 element properties in Order 0 to 74, and
' reading calls the same setters, so each element read in raises a notification. Every value-type
' property is Nullable and paired with a Specified property that decides whether its element is
' written, so callers set both before serializing. No accessor reads or changes any field but its
' own.
Option Strict Off
Option Explicit On




<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class UserProfile
    Inherits sObject
    
    ''' <summary>
    ''' One user's profile in the shape the service's XML carries it. Every setter stores the
    ''' value and then raises a change notification named after its property. No setter
    ''' validates input, compares with the previous value or updates any other property. Because
    ''' the class is marked Serializable, runtime serialization also carries every private field
    ''' below, including the Specified flags.
    ''' </summary>
    Private aboutMeField As String
    
    ''' <summary>
    ''' Holds a reference to an address object and is Nothing on a new instance. The address type's
    ''' own XML mapping, not this class, decides which child elements appear inside the Address
    ''' element, so a change to that inner layout belongs in the address type rather than here.
    ''' </summary>
    Private addressField As address
    
    ''' <summary>
    ''' A new instance starts with all 19 String fields and all 7 object-typed fields at Nothing,
    ''' and all 49 Nullable fields unspecified. Serializing it straight away therefore writes 26
    ''' elements of its own, each marked nil, and none at all for the Nullable values.
    ''' </summary>
    Private cityField As String
    
    Private companyNameField As String
    
    Private countryField As String
    
    Private emailField As String
    
    Private faxField As String
    
    ''' <summary>
    ''' Holds a whole QueryResult rather than a list of ids. The serializer writes it as a nested
    ''' tree inside the FeedSubscriptionsForEntity element, following QueryResult's own mapping, so
    ''' a large result makes this profile's XML large as well.
    ''' </summary>
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private firstNameField As String
    
    Private fullPhotoUrlField As String
    
    Private groupMembershipsField As QueryResult
    
    ''' <summary>
    ''' Starts without a value. Reading .Value on the Nullable returned by IsActive before anything
    ''' is assigned throws InvalidOperationException, so callers test HasValue, or compare with
    ''' Nothing, before using it.
    ''' </summary>
    Private isActiveField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Boolean fields start False, so a new instance marks every Nullable value as unspecified.
    ''' None of them is sent until its matching flag is set.
    ''' </summary>
    Private isActiveFieldSpecified As Boolean
    
    Private isBadgedField As System.Nullable(Of Boolean)
    
    Private isBadgedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastNameField As String
    
    Private latitudeField As System.Nullable(Of Double)
    
    Private latitudeFieldSpecified As Boolean
    
    Private longitudeField As System.Nullable(Of Double)
    
    Private longitudeFieldSpecified As Boolean
    
    Private managedUsersField As QueryResult
    
    ''' <summary>
    ''' Typed as UserProfile itself, so a manager carries the same 75 elements under the same
    ''' Specified and nil rules as this profile. Runtime serialization keeps object identity within
    ''' one graph, unlike XmlSerializer, so two profiles that share one manager instance and are
    ''' serialized together still share it after a binary round trip.
    ''' </summary>
    Private managerField As UserProfile
    
    Private managerIdField As String
    
    Private mobilePhoneField As String
    
    Private nameField As String
    
    Private ownedContentDocumentsField As QueryResult
    
    Private phoneField As String
    
    Private postalCodeField As String
    
    Private smallPhotoUrlField As String
    
    Private stateField As String
    
    Private streetField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    ''' <summary>
    ''' First of the 43 preference value fields. Each is declared directly before its own Boolean
    ''' flag field, and the two together decide what the matching property sends, while the value
    ''' alone decides what the getter returns.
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
    ''' With IsNullable:=true, a Nothing string is written as an element marked xsi:nil="true"
    ''' instead of being left out. String properties have no Specified flag, so every String
    ''' property on this class appears in the output each time. Once one member carries Order,
    ''' XmlSerializer requires it on every serialized member of the type. The numbers 0 to 74
    ''' follow the ordinal order of the property names, so inserting an element in between
    ''' shifts every later number by one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AboutMe() As String
        Get
            ' Strings are immutable, so the reference handed back cannot be used to change this
            ' profile's text; only the setter below can replace it.
            Return Me.aboutMeField
        End Get
        Set
            ' Accepts any length and any characters. When writing, the serializer escapes
            ' characters such as < and &, so markup typed into AboutMe reaches the service as text
            ' inside the element, not as XML structure.
            Me.aboutMeField = value
            ' The string must equal the property name exactly; a listener that resolves the
            ' property by name finds nothing if the two drift apart after a rename. The
            ' notification fires even when the new value equals the old one.
            Me.RaisePropertyChanged("AboutMe")
        End Set
    End Property
    
    ''' <summary>
    ''' This nested object and the separate City, Country, PostalCode, State and Street strings
    ''' are stored and serialized independently. Nothing here copies one into the other, so they
    ''' can disagree and both are sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Address() As address
        Get
            ' Returns the live address object, not a copy. Edits made through it alter what this
            ' profile sends, yet raise no Address notification, since they never pass through the
            ' setter below.
            Return Me.addressField
        End Get
        Set
            ' The field already holds the new object when RaisePropertyChanged is called on the
            ' next line, so anything that call triggers and that reads Address sees the new value.
            ' Swapping the two lines would hand listeners the old address.
            Me.addressField = value
            ' Fires only when the whole reference is replaced, including replacement with Nothing,
            ' which turns the next Address element into a nil one.
            Me.RaisePropertyChanged("Address")
        End Set
    End Property
    
    ''' <summary>
    ''' City is written third, after AboutMe at 0 and Address at 1. With no ElementName given, the
    ''' element takes the property's name, so renaming City also renames the element the service
    ''' receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            ' Stored as given, with no trimming or case change, so a value with leading or
            ' trailing spaces keeps them in the field and in what the getter returns.
            Me.cityField = value
            ' When XML is read, an absent City element means this setter is never called, so City
            ' stays Nothing and this notification does not fire for it.
            Me.RaisePropertyChanged("City")
        End Set
    End Property
    
    ''' <summary>
    ''' City, CompanyName and Country take 2, 3 and 4 because 'Ci' orders below 'Co', and within
    ''' 'Co', 'm' orders below 'u'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CompanyName() As String
        Get
            Return Me.companyNameField
        End Get
        Set
            Me.companyNameField = value
            Me.RaisePropertyChanged("CompanyName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    ''' Free text; the setter checks no address syntax, and an empty string is stored and sent
    ''' as an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Email() As String
        Get
            ' Returns the stored text unchanged, in the case it was given; any case folding or
            ' trimming needed to compare two addresses is left to the caller.
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
            Me.RaisePropertyChanged("Email")
        End Set
    End Property
    
    ''' <summary>
    ''' Fax at 6 sits after Email at 5 and before FeedSubscriptionsForEntity at 7, because 'Fa'
    ''' orders below 'Fe'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    ''' The nested QueryResult is written out in full as child elements, and a Nothing result
    ''' becomes a nil element rather than being left out. GroupMemberships, ManagedUsers and
    ''' OwnedContentDocuments behave the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            ' Returns the live QueryResult. A caller who changes its contents changes what this
            ' profile sends, without any FeedSubscriptionsForEntity notification.
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    ''' <summary>
    ''' FirstName at 8 precedes FullPhotoUrl at 9 because after 'F', 'i' orders below 'u'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
            ' Raised for FirstName alone. A listener that shows Name gets no notice from this
            ' line, because Name lives in its own field and is not touched here.
            Me.RaisePropertyChanged("FirstName")
        End Set
    End Property
    
    ''' <summary>
    ''' FullPhotoUrl and SmallPhotoUrl are plain strings. Nothing checks that either is a
    ''' well-formed URL or that the two point at the same picture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' GroupMemberships at 10 sits between FullPhotoUrl at 9 and IsActive at 11, since 'G' falls
    ''' between 'F' and 'I'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property GroupMemberships() As QueryResult
        Get
            ' After reading XML, Nothing here looks the same whether the input held a nil
            ' GroupMemberships element or no such element at all.
            Return Me.groupMembershipsField
        End Get
        Set
            Me.groupMembershipsField = value
            Me.RaisePropertyChanged("GroupMemberships")
        End Set
    End Property
    
    ''' <summary>
    ''' IsActive is written only when IsActiveSpecified is True. With the flag set, Nothing
    ''' becomes an IsActive element marked xsi:nil="true", and True becomes an element holding
    ''' true. With the flag False no element appears, whatever the value holds. The same
    ''' three-way rule governs every Nullable property in this class that has a Specified
    ''' partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            ' Returns the Nullable as a value, so the result can be checked with HasValue. It says
            ' nothing about IsActiveSpecified, and both must be read to know what the next
            ' serialization will send.
            Return Me.isActiveField
        End Get
        Set
            ' Assigning the value leaves IsActiveSpecified untouched. IsActive = True on a new
            ' instance therefore still sends nothing until the flag is set as well.
            Me.isActiveField = value
            ' When XML is read, the serializer sets IsActive and also IsActiveSpecified for the
            ' same element, so one IsActive element in the input can produce two notifications,
            ' one under each name.
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer finds this flag by its name, IsActive followed by Specified. Renaming
    ''' either property on its own breaks the pairing, after which IsActive is written every
    ''' time. XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            ' When XML is read in, this flag reports that the element was present, which is
            ' not the same as the value being set. An element carrying xsi:nil gives True here
            ' and Nothing in IsActive.
            Return Me.isActiveFieldSpecified
        End Get
        Set
            ' The flag raises its own notification under the Specified name. A listener
            ' watching only IsActive is not told when the value starts or stops being sent.
            Me.isActiveFieldSpecified = value
            Me.RaisePropertyChanged("IsActiveSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' IsActive at 11 precedes IsBadged at 12 because 'A' orders below 'B'. False is real data
    ''' here: IsBadged = False with IsBadgedSpecified True writes an IsBadged element holding false,
    ''' not a missing or nil one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property IsBadged() As System.Nullable(Of Boolean)
        Get
            Return Me.isBadgedField
        End Get
        Set
            Me.isBadgedField = value
            Me.RaisePropertyChanged("IsBadged")
        End Set
    End Property
    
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
    ''' LastModifiedBy and LastModifiedById are separate values. Setting the User object does
    ''' not fill in the Id, and both are sent, with Nothing written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property LastModifiedBy() As User
        Get
            ' Returns the held User instance, not a copy. Changing its members through this
            ' reference alters the nested LastModifiedBy tree that gets sent, with no notification
            ' raised on this profile.
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedBy at 13 precedes LastModifiedById at 14 because a name that is a prefix of
    ''' another orders first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            ' Any string is kept, empty included, with no check on its length or characters.
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes a Date as xs:dateTime and takes the zone part from the value's
    ''' Kind. Utc values end in Z, Local values carry the machine's offset such as +02:00, and
    ''' Unspecified values carry no zone at all. The Kind stored here therefore decides the text
    ''' that is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            ' Date equality compares ticks only, not Kind. A stored 10:00 Utc therefore equals
            ' 10:00 Local although they are different instants, so comparing this value with
            ' another can mislead unless both share a Kind.
            Return Me.lastModifiedDateField
        End Get
        Set
            ' No conversion happens on assignment. Calling ToUniversalTime on a Local value before
            ' assigning it is what makes the written text end in Z.
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this flag drops the element from the next serialization but keeps the stored
    ''' date. Setting the flag True again resends that old value unless LastModifiedDate was
    ''' changed in between.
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
    ''' LastName at 16 follows LastModifiedDate at 15 because after 'Last', 'M' orders below 'N'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
    ''' The setter accepts any Double, including values outside -90 to 90 and NaN. XmlSerializer
    ''' writes NaN as NaN and the infinities as INF and -INF.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Latitude() As System.Nullable(Of Double)
        Get
            ' NaN never equals itself, so a comparison such as Latitude = Double.NaN never yields
            ' True; Double.IsNaN on Latitude.Value is the test that works.
            Return Me.latitudeField
        End Get
        Set
            ' Assigning 0 stores a real value that is sent as 0 once LatitudeSpecified is True.
            ' Only Nothing yields a nil element, so 0 cannot stand in for an unknown position.
            Me.latitudeField = value
            Me.RaisePropertyChanged("Latitude")
        End Set
    End Property
    
    ''' <summary>
    ''' LatitudeSpecified and LongitudeSpecified are set separately. With only LatitudeSpecified
    ''' True, a value such as 51.5 is sent with no Longitude element beside it.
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
    ''' Longitude at 18 follows Latitude at 17, since 'La' orders below 'Lo'. The setter below
    ''' accepts any Double, values beyond -180 to 180 included.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    ''' ManagedUsers at 19 comes before Manager at 20 because after the shared 'Manage', 'd' (0x64)
    ''' orders below 'r' (0x72). ManagerId then follows at 21, since Manager is its prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    ''' Manager holds another UserProfile, which may hold its own Manager. XmlSerializer writes
    ''' nested objects out in full and keeps no shared references, so a chain three levels deep
    ''' becomes three nested element trees. A chain that loops back to an earlier profile cannot
    ''' be serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property Manager() As UserProfile
        Get
            ' Returns the held profile itself, or Nothing when none is held, so code walking
            ' Manager.Manager up the chain must test for Nothing at each step.
            Return Me.managerField
        End Get
        Set
            ' The setter keeps the given instance. Later changes to that profile's own
            ' properties are visible through Manager but raise notifications only on that
            ' profile, not on this one.
            Me.managerField = value
            Me.RaisePropertyChanged("Manager")
        End Set
    End Property
    
    ''' <summary>
    ''' ManagerId is not derived from Manager or the reverse; the two are set and sent
    ''' separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property ManagerId() As String
        Get
            Return Me.managerIdField
        End Get
        Set
            ' Any string is stored; nothing checks its form or looks up a matching profile, and
            ' Manager keeps whatever it held before.
            Me.managerIdField = value
            Me.RaisePropertyChanged("ManagerId")
        End Set
    End Property
    
    ''' <summary>
    ''' MobilePhone at 22 follows ManagerId at 21 because 'Ma' orders below 'Mo'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    ''' Name is stored on its own and is not built from FirstName and LastName. Changing either
    ''' part leaves Name as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
    ''' OwnedContentDocuments at 24 falls between Name at 23 and Phone at 25, since 'N' orders below
    ''' 'O' and 'O' below 'P'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
    ''' Phone, MobilePhone and Fax are free text with no format or length check here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
    ''' Held as text, so a code with leading zeros such as 01234 keeps them; nothing converts it to
    ''' a number or checks it against Country.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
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
    ''' SmallPhotoUrl at 27 precedes State at 28 because after 'S', 'm' orders below 't'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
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
    ''' State at 28 comes before Street at 29 because after 'St', 'a' orders below 'r'. Street then
    ''' precedes SystemModstamp at 30 because 't' orders below 'y'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
            Me.RaisePropertyChanged("State")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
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
    ''' SystemModstamp follows the same Kind rule as LastModifiedDate. Nothing compares the two
    ''' dates or keeps one later than the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' Assigning New Date() stores a real value, not Nothing. With SystemModstampSpecified
            ' True it is written as the first day of year 1 rather than as a nil element.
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
    ''' Title at 31 is the last element without the UserPreferences prefix; every element from 32 to
    ''' 74 carries that prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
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
    ''' From here through Order 74 come 43 preference values, each a Nullable(Of Boolean) with
    ''' its own Specified flag. To send one preference, set both its value and its flag. The
    ''' other 42 stay unspecified and produce no elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property UserPreferencesActivityRemindersPopup() As System.Nullable(Of Boolean)
        Get
            ' Returns Nothing until a value is assigned or read in. Nothing is not False, so code
            ' that treats an unset preference as off must say so itself, for example with
            ' GetValueOrDefault().
            Return Me.userPreferencesActivityRemindersPopupField
        End Get
        Set
            Me.userPreferencesActivityRemindersPopupField = value
            Me.RaisePropertyChanged("UserPreferencesActivityRemindersPopup")
        End Set
    End Property
    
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
    ''' ApexPagesDeveloperMode at 33 follows ActivityRemindersPopup at 32 because after
    ''' 'UserPreferencesA', 'c' orders below 'p'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property UserPreferencesApexPagesDeveloperMode() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesApexPagesDeveloperModeField
        End Get
        Set
            Me.userPreferencesApexPagesDeveloperModeField = value
            Me.RaisePropertyChanged("UserPreferencesApexPagesDeveloperMode")
        End Set
    End Property
    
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
    ''' Dis sorts before Disable because uppercase C (0x43) orders below lowercase a (0x61) in
    ''' an ordinal comparison. The same holds for M and P, which is why Orders 34 to 36 precede
    ''' UserPreferencesDisableAllFeedsEmail at 37.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property UserPreferencesDisCommentAfterLikeEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisCommentAfterLikeEmailField
        End Get
        Set
            Me.userPreferencesDisCommentAfterLikeEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisCommentAfterLikeEmail")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property UserPreferencesDisMentionsCommentEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisMentionsCommentEmailField
        End Get
        Set
            Me.userPreferencesDisMentionsCommentEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisMentionsCommentEmail")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property UserPreferencesDisProfPostCommentEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisProfPostCommentEmailField
        End Get
        Set
            Me.userPreferencesDisProfPostCommentEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisProfPostCommentEmail")
        End Set
    End Property
    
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
    ''' First of the twelve Disable preferences, Orders 37 to 48, which run in ordinal order of the
    ''' words after Disable, from AllFeeds through SharePost.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property UserPreferencesDisableAllFeedsEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableAllFeedsEmailField
        End Get
        Set
            Me.userPreferencesDisableAllFeedsEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableAllFeedsEmail")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property UserPreferencesDisableBookmarkEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableBookmarkEmailField
        End Get
        Set
            Me.userPreferencesDisableBookmarkEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableBookmarkEmail")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property UserPreferencesDisableChangeCommentEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableChangeCommentEmailField
        End Get
        Set
            Me.userPreferencesDisableChangeCommentEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableChangeCommentEmail")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property UserPreferencesDisableEndorsementEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableEndorsementEmailField
        End Get
        Set
            Me.userPreferencesDisableEndorsementEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableEndorsementEmail")
        End Set
    End Property
    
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
    ''' FileShareNotificationsForApi at 41 precedes Followers at 42 because after 'F', 'i' orders
    ''' below 'o'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property UserPreferencesDisableFileShareNotificationsForApi() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableFileShareNotificationsForApiField
        End Get
        Set
            Me.userPreferencesDisableFileShareNotificationsForApiField = value
            ' The field was assigned on the line above, so if this call throws, the new value
            ' stays stored even though the notification did not complete. Every setter in this
            ' class has the same store-then-notify order.
            Me.RaisePropertyChanged("UserPreferencesDisableFileShareNotificationsForApi")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property UserPreferencesDisableFollowersEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableFollowersEmailField
        End Get
        Set
            Me.userPreferencesDisableFollowersEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableFollowersEmail")
        End Set
    End Property
    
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
    ''' LaterComment at 43 precedes Like at 44 because after 'L', 'a' orders below 'i'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property UserPreferencesDisableLaterCommentEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableLaterCommentEmailField
        End Get
        Set
            Me.userPreferencesDisableLaterCommentEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableLaterCommentEmail")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property UserPreferencesDisableLikeEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableLikeEmailField
        End Get
        Set
            Me.userPreferencesDisableLikeEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableLikeEmail")
        End Set
    End Property
    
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
    ''' MentionsPost at 45 precedes Message at 46 because after 'Me', 'n' orders below 's'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property UserPreferencesDisableMentionsPostEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableMentionsPostEmailField
        End Get
        Set
            Me.userPreferencesDisableMentionsPostEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableMentionsPostEmail")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property UserPreferencesDisableMessageEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableMessageEmailField
        End Get
        Set
            Me.userPreferencesDisableMessageEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableMessageEmail")
        End Set
    End Property
    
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
    ''' ProfilePost at 47 follows Message at 46. It is a separate element from
    ''' UserPreferencesDisProfPostCommentEmail at 36, with its own value and flag; setting one
    ''' leaves the other as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property UserPreferencesDisableProfilePostEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableProfilePostEmailField
        End Get
        Set
            Me.userPreferencesDisableProfilePostEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableProfilePostEmail")
        End Set
    End Property
    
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
    ''' SharePost at 48 closes the Disable group; EnableAutoSubForFeeds follows at 49 because after
    ''' 'UserPreferences', 'D' orders below 'E'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property UserPreferencesDisableSharePostEmail() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesDisableSharePostEmailField
        End Get
        Set
            Me.userPreferencesDisableSharePostEmailField = value
            Me.RaisePropertyChanged("UserPreferencesDisableSharePostEmail")
        End Set
    End Property
    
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
    ''' EnableAutoSubForFeeds at 49 precedes EventRemindersCheckboxDefault at 50 because after 'E',
    ''' 'n' orders below 'v'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property UserPreferencesEnableAutoSubForFeeds() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesEnableAutoSubForFeedsField
        End Get
        Set
            Me.userPreferencesEnableAutoSubForFeedsField = value
            Me.RaisePropertyChanged("UserPreferencesEnableAutoSubForFeeds")
        End Set
    End Property
    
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
    ''' EventRemindersCheckboxDefault at 50 and TaskRemindersCheckboxDefault at 74 are separate
    ''' values with separate flags; setting one leaves the other unspecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property UserPreferencesEventRemindersCheckboxDefault() As System.Nullable(Of Boolean)
        Get
            ' After XML is read, an element holding 1 or 0 shows up here as True or False, because
            ' xs:boolean accepts both spellings; writing uses true and false.
            Return Me.userPreferencesEventRemindersCheckboxDefaultField
        End Get
        Set
            Me.userPreferencesEventRemindersCheckboxDefaultField = value
            Me.RaisePropertyChanged("UserPreferencesEventRemindersCheckboxDefault")
        End Set
    End Property
    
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
    ''' Both HideCSN properties, at 51 and 52, come before HideChatterOnboardingSplash at 53,
    ''' because uppercase S (0x53) orders below lowercase h (0x68).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property UserPreferencesHideCSNDesktopTask() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesHideCSNDesktopTaskField
        End Get
        Set
            Me.userPreferencesHideCSNDesktopTaskField = value
            Me.RaisePropertyChanged("UserPreferencesHideCSNDesktopTask")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property UserPreferencesHideCSNGetChatterMobileTask() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesHideCSNGetChatterMobileTaskField
        End Get
        Set
            Me.userPreferencesHideCSNGetChatterMobileTaskField = value
            Me.RaisePropertyChanged("UserPreferencesHideCSNGetChatterMobileTask")
        End Set
    End Property
    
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
    ''' HideChatterOnboardingSplash at 53 and HideSecondChatterOnboardingSplash at 55 are
    ''' independent; setting either value and its flag leaves the other unspecified and unsent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
    Public Property UserPreferencesHideChatterOnboardingSplash() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesHideChatterOnboardingSplashField
        End Get
        Set
            Me.userPreferencesHideChatterOnboardingSplashField = value
            Me.RaisePropertyChanged("UserPreferencesHideChatterOnboardingSplash")
        End Set
    End Property
    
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
    ''' HideS1BrowserUI at 54 precedes HideSecondChatterOnboardingSplash at 55 because the digit 1
    ''' (0x31) orders below lowercase e (0x65).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
    Public Property UserPreferencesHideS1BrowserUI() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesHideS1BrowserUIField
        End Get
        Set
            Me.userPreferencesHideS1BrowserUIField = value
            Me.RaisePropertyChanged("UserPreferencesHideS1BrowserUI")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
    Public Property UserPreferencesHideSecondChatterOnboardingSplash() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesHideSecondChatterOnboardingSplashField
        End Get
        Set
            Me.userPreferencesHideSecondChatterOnboardingSplashField = value
            Me.RaisePropertyChanged("UserPreferencesHideSecondChatterOnboardingSplash")
        End Set
    End Property
    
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
    ''' ReminderSoundOff at 56 stands alone between the five Hide preferences at 51 to 55 and the
    ''' seventeen Show preferences at 57 to 73.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
    Public Property UserPreferencesReminderSoundOff() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesReminderSoundOffField
        End Get
        Set
            Me.userPreferencesReminderSoundOffField = value
            Me.RaisePropertyChanged("UserPreferencesReminderSoundOff")
        End Set
    End Property
    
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
    ''' City, Country, PostalCode, State and Title each have both a ToExternalUsers and a
    ''' ToGuestUsers flag. Email, Fax, Manager, MobilePhone, StreetAddress and WorkPhone have
    ''' only the external one, and ProfilePic has only the guest one. Each flag is independent;
    ''' nothing here ties a guest setting to the external setting for the same field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
    Public Property UserPreferencesShowCityToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowCityToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowCityToExternalUsersField = value
            ' With this value True and its flag True, the serializer writes a
            ' UserPreferencesShowCityToExternalUsers element holding true, the 58th of this
            ' class's elements, at Order 57.
            Me.RaisePropertyChanged("UserPreferencesShowCityToExternalUsers")
        End Set
    End Property
    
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
    ''' Setting this value and its flag leaves UserPreferencesShowCityToExternalUsers
    ''' unspecified. Only the guest element for City is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
    Public Property UserPreferencesShowCityToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowCityToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowCityToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowCityToGuestUsers")
        End Set
    End Property
    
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
    ''' The Country pair at 59 and 60 follows the City pair at 57 and 58 because 'Ci' orders below
    ''' 'Co'; within each pair ToExternalUsers precedes ToGuestUsers since 'E' orders below 'G'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
    Public Property UserPreferencesShowCountryToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowCountryToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowCountryToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowCountryToExternalUsers")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
    Public Property UserPreferencesShowCountryToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowCountryToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowCountryToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowCountryToGuestUsers")
        End Set
    End Property
    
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
    ''' Email, Fax, Manager and MobilePhone take 61 to 64 in ordinal order of those words, each with
    ''' only a ToExternalUsers flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
    Public Property UserPreferencesShowEmailToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowEmailToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowEmailToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowEmailToExternalUsers")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=62)>  _
    Public Property UserPreferencesShowFaxToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowFaxToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowFaxToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowFaxToExternalUsers")
        End Set
    End Property
    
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
    ''' This preference is only a value sent to the service. Setting it False does not stop Manager
    ''' or ManagerId from being written by this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
    Public Property UserPreferencesShowManagerToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowManagerToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowManagerToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowManagerToExternalUsers")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
    Public Property UserPreferencesShowMobilePhoneToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowMobilePhoneToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowMobilePhoneToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowMobilePhoneToExternalUsers")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
    Public Property UserPreferencesShowPostalCodeToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowPostalCodeToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowPostalCodeToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowPostalCodeToExternalUsers")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
    Public Property UserPreferencesShowPostalCodeToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowPostalCodeToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowPostalCodeToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowPostalCodeToGuestUsers")
        End Set
    End Property
    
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
    ''' ShowProfilePicToGuestUsers at 67 follows both PostalCode flags because 'Pos' orders below
    ''' 'Pro', and it has no ToExternalUsers partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
    Public Property UserPreferencesShowProfilePicToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowProfilePicToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowProfilePicToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowProfilePicToGuestUsers")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
    Public Property UserPreferencesShowStateToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowStateToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowStateToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowStateToExternalUsers")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
    Public Property UserPreferencesShowStateToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowStateToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowStateToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowStateToGuestUsers")
        End Set
    End Property
    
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
    ''' ShowStreetAddressToExternalUsers at 70 follows the State pair because 'Sta' orders below
    ''' 'Str', and it has no ToGuestUsers partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
    Public Property UserPreferencesShowStreetAddressToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowStreetAddressToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowStreetAddressToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowStreetAddressToExternalUsers")
        End Set
    End Property
    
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
    ''' Title holds the last of the five External and Guest pairs; those pairs sit at 57 and 58, 59
    ''' and 60, 65 and 66, 68 and 69, and 71 and 72.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
    Public Property UserPreferencesShowTitleToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowTitleToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowTitleToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowTitleToExternalUsers")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
    Public Property UserPreferencesShowTitleToGuestUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowTitleToGuestUsersField
        End Get
        Set
            Me.userPreferencesShowTitleToGuestUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowTitleToGuestUsers")
        End Set
    End Property
    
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
    ''' The element name comes from the property name, so it says WorkPhone here, not Phone;
    ''' renaming this property to match the Phone property would change the element the service
    ''' receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=73)>  _
    Public Property UserPreferencesShowWorkPhoneToExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesShowWorkPhoneToExternalUsersField
        End Get
        Set
            Me.userPreferencesShowWorkPhoneToExternalUsersField = value
            Me.RaisePropertyChanged("UserPreferencesShowWorkPhoneToExternalUsers")
        End Set
    End Property
    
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
    ''' Order 74 is the highest number in the class. An element added after this one takes 75
    ''' and leaves every earlier number as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=74)>  _
    Public Property UserPreferencesTaskRemindersCheckboxDefault() As System.Nullable(Of Boolean)
        Get
            Return Me.userPreferencesTaskRemindersCheckboxDefaultField
        End Get
        Set
            Me.userPreferencesTaskRemindersCheckboxDefaultField = value
            Me.RaisePropertyChanged("UserPreferencesTaskRemindersCheckboxDefault")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserPreferencesTaskRemindersCheckboxDefaultSpecified() As Boolean
        Get
            Return Me.userPreferencesTaskRemindersCheckboxDefaultFieldSpecified
        End Get
        Set
            ' The last Specified setter. Each of the 49 flags in this class has this shape: it
            ' stores the Boolean, then raises a notification under its own name, which ends in
            ' Specified.
            Me.userPreferencesTaskRemindersCheckboxDefaultFieldSpecified = value
            Me.RaisePropertyChanged("UserPreferencesTaskRemindersCheckboxDefaultSpecified")
        End Set
    End Property
End Class
