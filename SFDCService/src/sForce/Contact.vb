' Models the Contact record as a class that XmlSerializer can write to and read from the
' enterprise SOAP namespace, built on sObject. Each private field backs one public property: the
' getter returns the field, and the setter stores the value and then calls the inherited
' RaisePropertyChanged with the property's name as a string. Plain values, nested objects of types
' Account, User, Contact and address, and 29 QueryResult collections of related records all become
' child elements, written in ascending Order. Sending a nullable date, Boolean or Double takes two
' calls: assign the value, then set its Specified flag True. When a response is read, that flag
' shows whether the element arrived.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    #Region "sObject Contact"
    
       ''' <summary>
       ''' Proxy for the Contact record type. XmlType maps it to the enterprise sObject namespace,
       ''' so its element names and namespace must stay as the service schema defines them. Every
       ''' setter stores the value as given and then raises a change notification. Nothing here
       ''' validates, trims or cross-checks values. Object and Id pairs are independent fields:
       ''' Account/AccountId, Owner/OwnerId, CreatedBy/CreatedById, LastModifiedBy/LastModifiedById,
       ''' ReportsTo/ReportsToId and MasterRecord/MasterRecordId. The compound addresses and their
       ''' separate parts are independent too. Serializable lets the whole object, Specified flags
       ''' included, go through binary serialization. DebuggerStepThrough makes the debugger step
       ''' over these accessors. GeneratedCode marks the file as produced by the proxy tool, so hand
       ''' edits are replaced when the proxy is rebuilt from the service description.
       ''' </summary>
       <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
         System.SerializableAttribute(),  _
         System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.ComponentModel.DesignerCategoryAttribute("code"),  _
         System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
        Public Class Contact
            Inherits sObject
            
            ''' <summary>
            ''' Each field backs exactly one property. Every Nullable value field has a Boolean
            ''' ...FieldSpecified partner that decides whether the value is serialized at all. The
            ''' two are set separately, and this class never keeps them in step. Reference-typed
            ''' fields have no such partner.
            ''' </summary>
            Private acceptedEventRelationsField As QueryResult
            
            ''' <summary>
            ''' Starts as Nothing. Because the Account property is marked IsNullable, a Contact
            ''' whose Account was never assigned still writes an Account element, marked nil,
            ''' instead of leaving the element out.
            ''' </summary>
            Private accountField As Account
            
            ''' <summary>
            ''' Like every QueryResult field in this class, this starts as Nothing, and nothing here
            ''' ever creates one. The related-record element therefore goes out as nil until the
            ''' caller or the serializer assigns a result object.
            ''' </summary>
            Private accountContactRolesField As QueryResult
            
            ''' <summary>
            ''' Holds the Id as plain text. Nothing compares it with accountField, so after separate
            ''' assignments the Id and the nested Account object can describe different accounts,
            ''' and both are sent.
            ''' </summary>
            Private accountIdField As String
            
            Private activityHistoriesField As QueryResult
            
            Private assetsField As QueryResult
            
            Private assistantNameField As String
            
            Private assistantPhoneField As String
            
            Private attachedContentDocumentsField As QueryResult
            
            Private attachmentsField As QueryResult
            
            ''' <summary>
            ''' Starts with no value. Because the type is Nullable, "no date" and a real date stay
            ''' distinct. Writing Nothing with the flag True yields a nil element, which differs
            ''' from an omitted element.
            ''' </summary>
            Private birthdateField As System.Nullable(Of Date)
            
            ''' <summary>
            ''' Starts False, as every Boolean field does, so a freshly built Contact sends no
            ''' Birthdate element at all. This stays true even after birthdateField gets a value,
            ''' until this flag is set.
            ''' </summary>
            Private birthdateFieldSpecified As Boolean
            
            Private campaignMembersField As QueryResult
            
            Private caseContactRolesField As QueryResult
            
            Private casesField As QueryResult
            
            Private combinedAttachmentsField As QueryResult
            
            Private contractContactRolesField As QueryResult
            
            Private contractsSignedField As QueryResult
            
            ''' <summary>
            ''' Holds a whole User object rather than an Id. When it is set, that User is written as
            ''' a nested element with its own members under CreatedBy, so the request grows with it.
            ''' CreatedById stays as it was.
            ''' </summary>
            Private createdByField As User
            
            Private createdByIdField As String
            
            ''' <summary>
            ''' Holds both date and time. With its default settings, XmlSerializer writes an
            ''' xs:dateTime according to the value's Kind: a Utc value ends in Z, a Local value
            ''' carries the machine's offset, and an Unspecified value carries neither.
            ''' </summary>
            Private createdDateField As System.Nullable(Of Date)
            
            Private createdDateFieldSpecified As Boolean
            
            Private declinedEventRelationsField As QueryResult
            
            Private departmentField As String
            
            Private descriptionField As String
            
            Private emailField As String
            
            ''' <summary>
            ''' Has its own Specified flag, separate from the flag for isEmailBouncedField. A
            ''' request can therefore carry the bounce date while the Boolean is omitted, or the
            ''' Boolean without the date.
            ''' </summary>
            Private emailBouncedDateField As System.Nullable(Of Date)
            
            Private emailBouncedDateFieldSpecified As Boolean
            
            Private emailBouncedReasonField As String
            
            Private emailStatusesField As QueryResult
            
            Private eventRelationsField As QueryResult
            
            Private eventsField As QueryResult
            
            Private faxField As String
            
            Private feedSubscriptionsForEntityField As QueryResult
            
            Private feedsField As QueryResult
            
            Private firstNameField As String
            
            Private historiesField As QueryResult
            
            Private homePhoneField As String
            
            ''' <summary>
            ''' A Nullable(Of Boolean) rather than a Boolean, so it can hold Nothing as well as True
            ''' or False. When a response carries nil for this element, the field ends up without a
            ''' value instead of being forced to False.
            ''' </summary>
            Private isDeletedField As System.Nullable(Of Boolean)
            
            Private isDeletedFieldSpecified As Boolean
            
            Private isEmailBouncedField As System.Nullable(Of Boolean)
            
            Private isEmailBouncedFieldSpecified As Boolean
            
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
            ''' Typed as address. When it is not Nothing, the object is written as a nested
            ''' MailingAddress element containing its own members. When it is Nothing, a nil element
            ''' is written, because the property is IsNullable.
            ''' </summary>
            Private mailingAddressField As address
            
            Private mailingCityField As String
            
            Private mailingCountryField As String
            
            ''' <summary>
            ''' Doubles are written by XmlSerializer in invariant form, so the decimal separator is
            ''' always a period whatever the thread culture. A value of 51.5 goes out as 51.5 even
            ''' on a machine whose culture uses a comma.
            ''' </summary>
            Private mailingLatitudeField As System.Nullable(Of Double)
            
            Private mailingLatitudeFieldSpecified As Boolean
            
            Private mailingLongitudeField As System.Nullable(Of Double)
            
            Private mailingLongitudeFieldSpecified As Boolean
            
            Private mailingPostalCodeField As String
            
            Private mailingStateField As String
            
            Private mailingStreetField As String
            
            ''' <summary>
            ''' The field's type is Contact, so the class refers to itself. A Contact stored here is
            ''' serialized in full, with all 89 ordered elements and any records nested inside it,
            ''' so a long chain makes every request proportionally larger.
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
            
            Private reportsToField As Contact
            
            Private reportsToIdField As String
            
            Private salutationField As String
            
            Private sharesField As QueryResult
            
            Private systemModstampField As System.Nullable(Of Date)
            
            Private systemModstampFieldSpecified As Boolean
            
            Private tasksField As QueryResult
            
            Private titleField As String
            
            Private undecidedEventRelationsField As QueryResult
            
            ''' <summary>
            ''' Starts as Nothing, like the other nested-object fields, and is written as a nil
            ''' element in the last position of this type's sequence until a value is assigned.
            ''' </summary>
            Private userRecordAccessField As UserRecordAccess
            
            ''' <summary>
            ''' Order values run from 0 here to 88 at UserRecordAccess and fix the element sequence
            ''' within this type. Members inherited from sObject are written ahead of them. Once any
            ''' element of the type carries an Order, all must, or building the XmlSerializer fails.
            ''' A new property therefore needs its own number, and the numbers after it shift. This
            ''' is the first of the QueryResult members that hold related child records. Each is a
            ''' separate object, and nothing here fills, clears or checks it.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
            Public Property AcceptedEventRelations() As QueryResult
                Get
                    ' Returns whatever was last assigned, Nothing included. Changes made through
                    ' the returned result do not pass through the setter below, so they raise no
                    ' notification for this property.
                    Return Me.acceptedEventRelationsField
                End Get
                Set
                    ' Nothing is accepted and replaces any earlier result. From then on the
                    ' element is written as nil, not omitted.
                    Me.acceptedEventRelationsField = value
                    ' The notification is raised after the field is stored, so handlers read the
                    ' new value. It fires on every assignment, even when the value is unchanged.
                    ' The name is a string literal: renaming a property without changing the
                    ' literal leaves listeners bound to the old name.
                    Me.RaisePropertyChanged("AcceptedEventRelations")
                End Set
            End Property
            
            ''' <summary>
            ''' No ElementName is given, so the XML element takes the property's name. Renaming
            ''' Account in code would rename the element the service receives, and it would no
            ''' longer match the schema.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
            Public Property Account() As Account
                Get
                    Return Me.accountField
                End Get
                Set
                    Me.accountField = value
                    ' The notification carries the property name "Account", not the field name, so
                    ' a listener that filters on names must compare against the public property
                    ' names.
                    Me.RaisePropertyChanged("Account")
                End Set
            End Property
            
            ''' <summary>
            ''' Order 2 puts this element between Account at 1 and AccountId at 3. XmlSerializer
            ''' writes elements by ascending Order, so moving this property in the source file
            ''' changes nothing on the wire, while changing the number does.
            ''' </summary>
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
            
            ''' <summary>
            ''' With IsNullable True, a String left as Nothing is not omitted. XmlSerializer writes
            ''' an empty element marked xsi:nil="true". Reference members have no Specified flag, so
            ''' this class offers no way to keep an unset AccountId out of the request. Setting
            ''' AccountId does not touch Account, nor the reverse, and both are written.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
            Public Property AccountId() As String
                Get
                    ' Returns Nothing until assigned, since the field has no initializer. Code
                    ' that concatenates, compares or measures the Id must allow for that case
                    ' rather than expect an empty string.
                    Return Me.accountIdField
                End Get
                Set
                    Me.accountIdField = value
                    Me.RaisePropertyChanged("AccountId")
                End Set
            End Property
            
            ''' <summary>
            ''' Only the QueryResult object is stored. This class never looks inside it, counts its
            ''' records or checks that it belongs to this contact.
            ''' </summary>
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
            
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
            Public Property Assets() As QueryResult
                Get
                    Return Me.assetsField
                End Get
                Set
                    Me.assetsField = value
                    Me.RaisePropertyChanged("Assets")
                End Set
            End Property
            
            ''' <summary>
            ''' String members carry no DataType, so any characters are accepted and escaped by the
            ''' XML writer. An ampersand in the name goes out as &amp;amp; and comes back as a plain
            ''' ampersand when the response is read.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
            Public Property AssistantName() As String
                Get
                    Return Me.assistantNameField
                End Get
                Set
                    Me.assistantNameField = value
                    Me.RaisePropertyChanged("AssistantName")
                End Set
            End Property
            
            ''' <summary>
            ''' Kept as text, not a number, so leading zeros, spaces and punctuation pass through
            ''' unchanged. A value such as "0123 456" is stored and sent exactly as written.
            ''' </summary>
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
            
            ''' <summary>
            ''' Attachments at Order 9, this result at Order 8 and CombinedAttachments at Order 14
            ''' are three distinct QueryResult fields. Nothing here merges them or copies records
            ''' from one into another.
            ''' </summary>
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
            
            ''' <summary>
            ''' DataType "date" maps this member to xs:date, so only the calendar day is written and
            ''' read. A value of 17 May 1980 at 14:30 goes out as 1980-05-17 and comes back with a
            ''' time of 00:00. The element is still written only while BirthdateSpecified is True.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=10)>  _
            Public Property Birthdate() As System.Nullable(Of Date)
                Get
                    ' The stored value is returned even while BirthdateSpecified is False, so a
                    ' non-empty value here does not show whether it will be sent.
                    Return Me.birthdateField
                End Get
                Set
                    ' Assigning Nothing clears the value but leaves BirthdateSpecified as it was.
                    ' If the flag is still True, the request then carries a nil Birthdate, which
                    ' is how an explicit empty value is expressed rather than an omitted one.
                    Me.birthdateField = value
                    Me.RaisePropertyChanged("Birthdate")
                End Set
            End Property
            
            ''' <summary>
            ''' XmlSerializer writes Birthdate only while this flag is True. Assigning Birthdate
            ''' never sets the flag, so a date set without BirthdateSpecified = True is left out of
            ''' the request. When a response is read, the serializer sets the flag True for any
            ''' Birthdate element that is present. XmlIgnore keeps the flag itself off the wire.
            ''' </summary>
            <System.Xml.Serialization.XmlIgnoreAttribute()>  _
            Public Property BirthdateSpecified() As Boolean
                Get
                    ' Reports only the flag, not whether Birthdate holds a value. True together
                    ' with an empty Birthdate means a nil element will be sent, while False means
                    ' no element at all, whatever Birthdate holds.
                    Return Me.birthdateFieldSpecified
                End Get
                Set
                    ' Setting the flag to False keeps the stored date and only stops it being
                    ' written, so turning it back to True sends the old value again.
                    Me.birthdateFieldSpecified = value
                    ' The flag raises its own notification under the Specified name, apart from
                    ' the one for Birthdate. A listener tracking what will actually be sent has to
                    ' watch both names.
                    Me.RaisePropertyChanged("BirthdateSpecified")
                End Set
            End Property
            
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
            ''' Contact roles come in four separate results: account roles at Order 2, case roles
            ''' here at 12, contract roles at 15 and opportunity roles at 64. Each is its own field,
            ''' and none is derived from another.
            ''' </summary>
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
            
            ''' <summary>
            ''' CreatedBy and CreatedById are stored independently, the same as Owner and OwnerId.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
            Public Property CreatedBy() As User
                Get
                    Return Me.createdByField
                End Get
                Set
                    ' XmlSerializer fills objects through these public setters when it reads a
                    ' response. Every element present in the XML, CreatedBy included, therefore
                    ' raises a notification while the object is being built, before the caller
                    ' receives it.
                    Me.createdByField = value
                    Me.RaisePropertyChanged("CreatedBy")
                End Set
            End Property
            
            ''' <summary>
            ''' Written right after CreatedBy, because their Order values are 17 and 18. If both are
            ''' set, the request carries the creator twice: once as a nested User and once as an Id
            ''' string.
            ''' </summary>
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
            
            ''' <summary>
            ''' There is no DataType, so this is xs:dateTime and the time of day is kept, unlike
            ''' Birthdate. It is sent only while CreatedDateSpecified is True.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
            Public Property CreatedDate() As System.Nullable(Of Date)
                Get
                    ' HasValue on the returned Nullable tells whether a value is stored, while
                    ' CreatedDateSpecified tells whether it will be sent. The two can disagree
                    ' either way: a stored date can be withheld, and a missing date can be sent as
                    ' nil.
                    Return Me.createdDateField
                End Get
                Set
                    ' With default serializer settings, 09:30 local time on a machine at UTC+2
                    ' goes out as T09:30:00+02:00. The same instant stored with Kind Utc goes out
                    ' as T07:30:00Z, so converting before assigning changes the text but not the
                    ' moment.
                    Me.createdDateField = value
                    Me.RaisePropertyChanged("CreatedDate")
                End Set
            End Property
            
            ''' <summary>
            ''' Defaults to False, so a CreatedDate set in code is left out of the request until
            ''' this flag is set True.
            ''' </summary>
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
            ''' One of four event-relation results: Accepted at 0, Declined here at 20, plain
            ''' EventRelations at 27 and Undecided at 87. They are kept in separate fields, with no
            ''' link or deduplication between them.
            ''' </summary>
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
            
            ''' <summary>
            ''' The address is stored exactly as given. No format check happens here, and an empty
            ''' string is written as an empty element rather than nil.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
            ''' EmailBouncedDate is xs:dateTime and needs EmailBouncedDateSpecified True to be
            ''' written.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
            Public Property EmailBouncedDate() As System.Nullable(Of Date)
                Get
                    Return Me.emailBouncedDateField
                End Get
                Set
                    ' Setting this date leaves IsEmailBounced, its flag and EmailBouncedReason
                    ' untouched. Each of the three is assigned and gated on its own, so a request
                    ' can carry any combination of them.
                    Me.emailBouncedDateField = value
                    Me.RaisePropertyChanged("EmailBouncedDate")
                End Set
            End Property
            
            ''' <summary>
            ''' XmlIgnore keeps this property off the wire, but XmlSerializer still finds it by
            ''' name, as the member name followed by Specified. Renaming it, or renaming
            ''' EmailBouncedDate without it, silently breaks the gate, and the date is then always
            ''' written.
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
            ''' A plain String with no Specified flag, so unlike EmailBouncedDate it cannot be left
            ''' out of the request. Nothing is sent as a nil element, and an empty string as an
            ''' empty element.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
            Public Property EmailBouncedReason() As String
                Get
                    Return Me.emailBouncedReasonField
                End Get
                Set
                    Me.emailBouncedReasonField = value
                    Me.RaisePropertyChanged("EmailBouncedReason")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' Events at Order 28 and Tasks at 85 hold different related records. OpenActivities at
            ''' 62 and ActivityHistories at 4 are further separate results, and nothing here moves
            ''' records between any of these four.
            ''' </summary>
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
            ''' FirstName at Order 32 and LastName at 44 are written far apart, because the Order
            ''' values follow the alphabetical order of the members, not how a name is built.
            ''' Inserting a member alphabetically between them would renumber everything after it.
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
            
            ''' <summary>
            ''' HomePhone, Phone, MobilePhone, OtherPhone and AssistantPhone are five independent
            ''' strings. Fax is a sixth. Setting one never fills or clears another, and each is
            ''' written as its own element.
            ''' </summary>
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
            
            ''' <summary>
            ''' IsDeleted has three wire states. It is omitted while IsDeletedSpecified is False,
            ''' written as nil when the flag is True and the value is Nothing, and written as true
            ''' or false otherwise.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
            Public Property IsDeleted() As System.Nullable(Of Boolean)
                Get
                    ' Returns Nothing, True or False. In a VB If statement, a Nullable(Of Boolean)
                    ' holding Nothing counts as False, so code that must tell "unknown" from False
                    ' should test HasValue first.
                    Return Me.isDeletedField
                End Get
                Set
                    Me.isDeletedField = value
                    Me.RaisePropertyChanged("IsDeleted")
                End Set
            End Property
            
            ''' <summary>
            ''' Gates IsDeleted the same way BirthdateSpecified gates Birthdate. Leaving it False
            ''' drops the element even when IsDeleted holds True.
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
            ''' IsEmailBounced has the same three wire states as IsDeleted. It is not derived from
            ''' EmailBouncedDate or EmailBouncedReason.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
            Public Property IsEmailBounced() As System.Nullable(Of Boolean)
                Get
                    Return Me.isEmailBouncedField
                End Get
                Set
                    Me.isEmailBouncedField = value
                    Me.RaisePropertyChanged("IsEmailBounced")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' An Id string with no partner object field, unlike AccountId, OwnerId or ReportsToId.
            ''' There is no nested record to keep in step with it, and it is written as nil while
            ''' Nothing.
            ''' </summary>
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
            
            ''' <summary>
            ''' Like Birthdate, this is xs:date, so any time of day is dropped on the wire.
            ''' CreatedDate, LastModifiedDate and the other dates without a DataType are xs:dateTime
            ''' and keep their time. This element is written only while LastActivityDateSpecified is
            ''' True.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=38)>  _
            Public Property LastActivityDate() As System.Nullable(Of Date)
                Get
                    Return Me.lastActivityDateField
                End Get
                Set
                    ' The full Date, time of day included, stays in memory after assignment; only
                    ' the serialized form loses the time. The value held here and what the service
                    ' receives can therefore differ until the object is read back.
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
            
            ''' <summary>
            ''' LastCURequestDate and LastCUUpdateDate each have their own Specified flag. Setting
            ''' one date or flag leaves the other pair as it was.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
            Public Property LastCURequestDate() As System.Nullable(Of Date)
                Get
                    Return Me.lastCURequestDateField
                End Get
                Set
                    Me.lastCURequestDateField = value
                    Me.RaisePropertyChanged("LastCURequestDate")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' Order 40 follows LastCURequestDate at 39. The Specified properties between them
            ''' carry no Order, because XmlIgnore removes them from the element sequence, so the
            ''' rule that every element needs an Order does not reach them.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
            Public Property LastCUUpdateDate() As System.Nullable(Of Date)
                Get
                    Return Me.lastCUUpdateDateField
                End Get
                Set
                    Me.lastCUUpdateDateField = value
                    Me.RaisePropertyChanged("LastCUUpdateDate")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' LastModifiedBy and LastModifiedById are stored independently, the same as Owner and
            ''' OwnerId.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
            Public Property LastModifiedBy() As User
                Get
                    Return Me.lastModifiedByField
                End Get
                Set
                    Me.lastModifiedByField = value
                    Me.RaisePropertyChanged("LastModifiedBy")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' LastModifiedDate is xs:dateTime and is written only while LastModifiedDateSpecified
            ''' is True. Nothing here updates it when other properties change.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
            Public Property LastModifiedDate() As System.Nullable(Of Date)
                Get
                    Return Me.lastModifiedDateField
                End Get
                Set
                    ' Any value is accepted, including one earlier than CreatedDate. No ordering
                    ' between the dates in this class is checked, and nothing here sets this date
                    ' when other properties change.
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
            ''' Written on its own, independent of FirstName and Name. A request that assigns only
            ''' LastName still writes FirstName and Name, each as a nil element, because String
            ''' members are always present.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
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
            ''' LastReferencedDate and LastViewedDate are separate xs:dateTime values, each gated by
            ''' its own Specified flag.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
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
            
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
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
            ''' Free text. No set of allowed values is enforced here, so any string, including an
            ''' empty one, is stored and sent unchanged.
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
            
            ''' <summary>
            ''' Setting MailingAddress does not copy into MailingStreet, MailingCity, MailingState,
            ''' MailingPostalCode, MailingCountry or the coordinates. Changing those parts does not
            ''' rebuild it. Each is written as its own element.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
            Public Property MailingAddress() As address
                Get
                    Return Me.mailingAddressField
                End Get
                Set
                    ' Replacing MailingAddress with Nothing leaves MailingCity, MailingStreet and
                    ' the other parts holding their old text. They are still written in the same
                    ' request, beside a nil MailingAddress.
                    Me.mailingAddressField = value
                    Me.RaisePropertyChanged("MailingAddress")
                End Set
            End Property
            
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
            Public Property MailingCity() As String
                Get
                    Return Me.mailingCityField
                End Get
                Set
                    Me.mailingCityField = value
                    Me.RaisePropertyChanged("MailingCity")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' Latitude and longitude carry separate Specified flags, so one coordinate can be sent
            ''' without the other. With both values set but only MailingLatitudeSpecified True, just
            ''' the latitude element is written.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
            Public Property MailingLatitude() As System.Nullable(Of Double)
                Get
                    Return Me.mailingLatitudeField
                End Get
                Set
                    ' Any Double is accepted, including values outside -90 to 90 and NaN.
                    ' XmlSerializer writes NaN as the text NaN and infinity as INF, so such values
                    ' reach the wire rather than failing here.
                    Me.mailingLatitudeField = value
                    Me.RaisePropertyChanged("MailingLatitude")
                End Set
            End Property
            
            ''' <summary>
            ''' All four coordinate flags, mailing and other, latitude and longitude, start False. A
            ''' Contact built in code therefore sends no coordinates at all until the caller sets
            ''' each flag it wants.
            ''' </summary>
            <System.Xml.Serialization.XmlIgnoreAttribute()>  _
            Public Property MailingLatitudeSpecified() As Boolean
                Get
                    Return Me.mailingLatitudeFieldSpecified
                End Get
                Set
                    Me.mailingLatitudeFieldSpecified = value
                    Me.RaisePropertyChanged("MailingLatitudeSpecified")
                End Set
            End Property
            
            ''' <summary>
            ''' The -180 to 180 range is not enforced. A longitude of 200 is stored and, once
            ''' MailingLongitudeSpecified is True, written as 200.
            ''' </summary>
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
            
            <System.Xml.Serialization.XmlIgnoreAttribute()>  _
            Public Property MailingLongitudeSpecified() As Boolean
                Get
                    Return Me.mailingLongitudeFieldSpecified
                End Get
                Set
                    Me.mailingLongitudeFieldSpecified = value
                    Me.RaisePropertyChanged("MailingLongitudeSpecified")
                End Set
            End Property
            
            ''' <summary>
            ''' Kept as text, so a postal code such as 01234 keeps its leading zero, and codes with
            ''' letters or spaces pass through as typed.
            ''' </summary>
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
            
            ''' <summary>
            ''' A street on several lines stays one string. Its line breaks are written inside the
            ''' element text and are not split into separate fields.
            ''' </summary>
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
            
            ''' <summary>
            ''' MasterRecord holds a whole Contact, so records can nest. XmlSerializer throws
            ''' InvalidOperationException on a circular reference. A Contact that points back to
            ''' itself, directly or through ReportsTo, cannot be serialized. MasterRecordId is a
            ''' separate field and does not follow this object.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
            Public Property MasterRecord() As Contact
                Get
                    ' Returns the stored Contact itself, since Contact is a class. Edits made
                    ' through the returned object change this record's nested master contact
                    ' without raising any notification here.
                    Return Me.masterRecordField
                End Get
                Set
                    ' Stores the caller's Contact reference, not a copy. Changes the caller makes
                    ' to that object later still appear when this Contact is serialized.
                    Me.masterRecordField = value
                    Me.RaisePropertyChanged("MasterRecord")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' Name is stored and sent as given. It is not built from Salutation, FirstName and
            ''' LastName, and changing those does not update it.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
            Public Property Name() As String
                Get
                    Return Me.nameField
                End Get
                Set
                    Me.nameField = value
                    ' Only "Name" is raised here. A FirstName or LastName change raises only its
                    ' own name, so a listener bound to Name is never told that the parts changed.
                    Me.RaisePropertyChanged("Name")
                End Set
            End Property
            
            ''' <summary>
            ''' Notes and NotesAndAttachments are separate QueryResult objects. Filling one does not
            ''' populate the other.
            ''' </summary>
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
            
            ''' <summary>
            ''' As with MailingAddress, OtherAddress and the Other street, city, state, postal code,
            ''' country and coordinates are separate fields and are never synchronized here.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
            Public Property OtherAddress() As address
                Get
                    Return Me.otherAddressField
                End Get
                Set
                    ' The same address instance used for MailingAddress may be assigned here too.
                    ' Its content is then written twice, once under each element, because
                    ' XmlSerializer does not preserve shared references.
                    Me.otherAddressField = value
                    Me.RaisePropertyChanged("OtherAddress")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' The same rule as the mailing coordinates applies here. OtherLatitudeSpecified and
            ''' OtherLongitudeSpecified are set separately.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
            Public Property OtherLatitude() As System.Nullable(Of Double)
                Get
                    Return Me.otherLatitudeField
                End Get
                Set
                    Me.otherLatitudeField = value
                    Me.RaisePropertyChanged("OtherLatitude")
                End Set
            End Property
            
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
            
            <System.Xml.Serialization.XmlIgnoreAttribute()>  _
            Public Property OtherLongitudeSpecified() As Boolean
                Get
                    Return Me.otherLongitudeFieldSpecified
                End Get
                Set
                    Me.otherLongitudeFieldSpecified = value
                    Me.RaisePropertyChanged("OtherLongitudeSpecified")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' Owner is a full User object. Assigning it leaves OwnerId as it was, and the reverse.
            ''' If both are set, both are written.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=74)>  _
            Public Property Owner() As User
                Get
                    Return Me.ownerField
                End Get
                Set
                    Me.ownerField = value
                    Me.RaisePropertyChanged("Owner")
                End Set
            End Property
            
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=75)>  _
            Public Property OwnerId() As String
                Get
                    Return Me.ownerIdField
                End Get
                Set
                    ' Raises only "OwnerId". A listener bound to Owner sees no change when only
                    ' the Id is replaced, and the nested User stays as it was.
                    Me.ownerIdField = value
                    Me.RaisePropertyChanged("OwnerId")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' The URL is kept as a plain string and is not parsed or resolved here.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=77)>  _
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
            ''' ProcessInstances at Order 78 and ProcessSteps at 79 are separate results. Nothing
            ''' here links a step in one to an instance in the other.
            ''' </summary>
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
            
            ''' <summary>
            ''' The same nesting rule as MasterRecord applies. A chain of ReportsTo contacts is
            ''' written in full with all their members, and a loop back to any contact in the chain
            ''' makes serialization fail. Assigning ReportsTo leaves ReportsToId unchanged.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=80)>  _
            Public Property ReportsTo() As Contact
                Get
                    Return Me.reportsToField
                End Get
                Set
                    ' The same Contact may be assigned to both ReportsTo and MasterRecord. As long
                    ' as there is no cycle, it is written twice in full, once under each element.
                    Me.reportsToField = value
                    Me.RaisePropertyChanged("ReportsTo")
                End Set
            End Property
            
            ''' <summary>
            ''' Setting ReportsToId to this contact's own Id is only a string, so it causes no
            ''' serialization loop, unlike assigning this object itself to ReportsTo.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=81)>  _
            Public Property ReportsToId() As String
                Get
                    Return Me.reportsToIdField
                End Get
                Set
                    Me.reportsToIdField = value
                    Me.RaisePropertyChanged("ReportsToId")
                End Set
            End Property
            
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
            
            ''' <summary>
            ''' SystemModstamp is xs:dateTime and, like the other dates, needs
            ''' SystemModstampSpecified True to be written. Nothing in this class sets or advances
            ''' it.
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
            ''' Defaults to False. It is set True on read only when the response carries the
            ''' element.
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
            
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=85)>  _
            Public Property Tasks() As QueryResult
                Get
                    Return Me.tasksField
                End Get
                Set
                    Me.tasksField = value
                    Me.RaisePropertyChanged("Tasks")
                End Set
            End Property
            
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
            ''' Last member in the element sequence, at Order 88. A property appended after it takes
            ''' 89.
            ''' </summary>
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=88)>  _
            Public Property UserRecordAccess() As UserRecordAccess
                Get
                    ' Returns Nothing until a value is assigned in code or read from a response
                    ' element. The property and its type share the name UserRecordAccess.
                    Return Me.userRecordAccessField
                End Get
                Set
                    Me.userRecordAccessField = value
                    Me.RaisePropertyChanged("UserRecordAccess")
                End Set
            End Property
        End Class
    #End Region
    
End Namespace
