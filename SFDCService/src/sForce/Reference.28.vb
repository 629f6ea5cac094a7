' Defines four record types, AuthSession, AuthProvider, Attachment and AttachedContentDocument.
' Each inherits sObject and is mapped by XmlSerializer onto a complex type in the
' urn:sobject.enterprise.soap.sforce.com namespace. Every property works the same way: the getter
' returns a private backing field, and the setter stores the value and then calls the inherited
' RaisePropertyChanged with the property's own name. Each value-type column is Nullable and paired
' with an XmlIgnore'd Specified flag, which the serializer reads to decide whether the element is
' written. The XmlElement Order numbers fix the element sequence inside each type, and the members
' inherited from sObject are written before these.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Login-session record with two dates, a lifetime in seconds, several string descriptors and a
    ''' link to a User. DebuggerStepThrough makes the debugger step over these accessors.
    ''' DesignerCategory("code") opens the class in the code view rather than a designer.
    ''' Serializable lets runtime serialization copy the private fields directly, bypassing the
    ''' setters and their change notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.SerializableAttribute()>  _
    Public Class AuthSession
        Inherits sObject
        
        ''' <summary>
        ''' Nullable so that, when the element is written, it can carry xsi:nil instead of a date.
        ''' The separate Specified flag decides whether the element appears at all.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Read by XmlSerializer under the CreatedDateSpecified naming convention. When it is False
        ''' the CreatedDate element is left out of the output whatever the field holds, and when a
        ''' response contains the element the serializer sets it to True.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private loginTypeField As String
        
        ''' <summary>
        ''' Whole seconds held as a Nullable Integer. No range check is made, so negative or zero
        ''' values pass through unchanged.
        ''' </summary>
        Private numSecondsValidField As System.Nullable(Of Integer)
        
        Private numSecondsValidFieldSpecified As Boolean
        
        Private sessionSecurityLevelField As String
        
        Private sessionTypeField As String
        
        Private sourceIpField As String
        
        Private userTypeField As String
        
        ''' <summary>
        ''' Object form of the related user. It is stored independently of usersIdField, so
        ''' assigning one never fills in or clears the other.
        ''' </summary>
        Private usersField As User
        
        Private usersIdField As String
        
        ''' <summary>
        ''' Order 0 makes this the first element after the inherited sObject members. Every
        ''' serialized member of the class carries an Order, because XmlSerializer rejects a type
        ''' where only some members set Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                ' The field is written before the notification below, so any handler reading
                ' CreatedDate during the event already sees the new value. No equality check is
                ' made, so assigning the same date again still raises the event.
                Me.createdDateField = value
                ' The string must match the property name exactly. Renaming the property without
                ' updating this literal would notify under a name that no longer exists.
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; it only steers the serializer. Setting
        ''' CreatedDate does not touch this flag. A caller who sets a date but leaves this False
        ''' sends no CreatedDate element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' The flag can be True while CreatedDate is Nothing. With IsNullable:=true the
                ' element is then written as an empty xsi:nil="true" element rather than omitted.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps LastModifiedDate directly after CreatedDate. If CreatedDateSpecified is
        ''' False, this becomes the first element of the type in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property LoginType() As String
            Get
                Return Me.loginTypeField
            End Get
            Set
                Me.loginTypeField = value
                Me.RaisePropertyChanged("LoginType")
            End Set
        End Property
        
        ''' <summary>
        ''' Same tri-state as the dates: the element is omitted when NumSecondsValidSpecified is
        ''' False, written as nil when the flag is True and the value is Nothing, and written with
        ''' its number otherwise.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property NumSecondsValid() As System.Nullable(Of Integer)
            Get
                Return Me.numSecondsValidField
            End Get
            Set
                ' Assigning Nothing here keeps NumSecondsValidSpecified as it was. Clearing the
                ' value alone therefore turns the element into nil rather than removing it.
                Me.numSecondsValidField = value
                Me.RaisePropertyChanged("NumSecondsValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumSecondsValidSpecified() As Boolean
            Get
                Return Me.numSecondsValidFieldSpecified
            End Get
            Set
                Me.numSecondsValidFieldSpecified = value
                Me.RaisePropertyChanged("NumSecondsValidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String members have no Specified companion. With IsNullable:=true a Nothing string is
        ''' still emitted as an xsi:nil element, so every string property appears in the output
        ''' either with text or as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property SessionSecurityLevel() As String
            Get
                Return Me.sessionSecurityLevelField
            End Get
            Set
                Me.sessionSecurityLevelField = value
                Me.RaisePropertyChanged("SessionSecurityLevel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property SessionType() As String
            Get
                Return Me.sessionTypeField
            End Get
            Set
                Me.sessionTypeField = value
                Me.RaisePropertyChanged("SessionType")
            End Set
        End Property
        
        ''' <summary>
        ''' The address is kept as free text. No format check is made here, so any string, including
        ''' an empty one, is accepted and serialized as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property SourceIp() As String
            Get
                Return Me.sourceIpField
            End Get
            Set
                Me.sourceIpField = value
                Me.RaisePropertyChanged("SourceIp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        ''' A reference to a nested User object, serialized as a child element at Order 8. When it
        ''' is Nothing, IsNullable:=true makes it a nil element rather than a missing one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property Users() As User
            Get
                Return Me.usersField
            End Get
            Set
                Me.usersField = value
                Me.RaisePropertyChanged("Users")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 puts the identifier after the Users object. Both can be present in one message,
        ''' and nothing here checks that they refer to the same record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property UsersId() As String
            Get
                Return Me.usersIdField
            End Get
            Set
                Me.usersIdField = value
                Me.RaisePropertyChanged("UsersId")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' External authentication-provider configuration record: endpoint strings, a key pair, scopes,
    ''' naming fields and two header options. It uses the same field, property and Specified pattern
    ''' as the other three classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.SerializableAttribute()>  _
    Public Class AuthProvider
        Inherits sObject
        
        Private authorizeUrlField As String
        
        Private consumerKeyField As String
        
        Private consumerSecretField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private defaultScopesField As String
        
        Private developerNameField As String
        
        Private errorUrlField As String
        
        Private executionUserIdField As String
        
        Private friendlyNameField As String
        
        Private idTokenIssuerField As String
        
        ''' <summary>
        ''' Only two fields in this class are Nullable Booleans, and each has its own Specified
        ''' flag. A header option can therefore be absent, nil, True or False in the XML.
        ''' </summary>
        Private optionsSendAccessTokenInHeaderField As System.Nullable(Of Boolean)
        
        Private optionsSendAccessTokenInHeaderFieldSpecified As Boolean
        
        Private optionsSendClientCredentialsInHeaderField As System.Nullable(Of Boolean)
        
        Private optionsSendClientCredentialsInHeaderFieldSpecified As Boolean
        
        Private providerTypeField As String
        
        Private registrationHandlerIdField As String
        
        Private tokenUrlField As String
        
        Private userInfoUrlField As String
        
        ''' <summary>
        ''' Order 0 makes AuthorizeUrl the first element. Any string is stored unchecked, and a
        ''' relative or malformed URL passes straight into the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AuthorizeUrl() As String
            Get
                Return Me.authorizeUrlField
            End Get
            Set
                Me.authorizeUrlField = value
                Me.RaisePropertyChanged("AuthorizeUrl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ConsumerKey() As String
            Get
                Return Me.consumerKeyField
            End Get
            Set
                Me.consumerKeyField = value
                Me.RaisePropertyChanged("ConsumerKey")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ConsumerSecret() As String
            Get
                Return Me.consumerSecretField
            End Get
            Set
                Me.consumerSecretField = value
                Me.RaisePropertyChanged("ConsumerSecret")
            End Set
        End Property
        
        ''' <summary>
        ''' CreatedDate sits at Order 3, between ConsumerSecret (2) and DefaultScopes (4). For
        ''' example, when CreatedDateSpecified is False the output goes straight from the
        ''' ConsumerSecret element to the DefaultScopes element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        ''' Must be set to True alongside CreatedDate for the date to be sent. After a response is
        ''' read, it reports whether the CreatedDate element was present.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property DefaultScopes() As String
            Get
                Return Me.defaultScopesField
            End Get
            Set
                Me.defaultScopesField = value
                Me.RaisePropertyChanged("DefaultScopes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property DeveloperName() As String
            Get
                Return Me.developerNameField
            End Get
            Set
                Me.developerNameField = value
                Me.RaisePropertyChanged("DeveloperName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property ErrorUrl() As String
            Get
                Return Me.errorUrlField
            End Get
            Set
                Me.errorUrlField = value
                Me.RaisePropertyChanged("ErrorUrl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property ExecutionUserId() As String
            Get
                Return Me.executionUserIdField
            End Get
            Set
                Me.executionUserIdField = value
                Me.RaisePropertyChanged("ExecutionUserId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property FriendlyName() As String
            Get
                Return Me.friendlyNameField
            End Get
            Set
                Me.friendlyNameField = value
                Me.RaisePropertyChanged("FriendlyName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property IdTokenIssuer() As String
            Get
                Return Me.idTokenIssuerField
            End Get
            Set
                Me.idTokenIssuerField = value
                Me.RaisePropertyChanged("IdTokenIssuer")
            End Set
        End Property
        
        ''' <summary>
        ''' Three-way meaning on the wire. Specified False omits the element, Specified True with
        ''' Nothing writes nil, and Specified True with a value writes true or false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property OptionsSendAccessTokenInHeader() As System.Nullable(Of Boolean)
            Get
                Return Me.optionsSendAccessTokenInHeaderField
            End Get
            Set
                Me.optionsSendAccessTokenInHeaderField = value
                Me.RaisePropertyChanged("OptionsSendAccessTokenInHeader")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting OptionsSendAccessTokenInHeader to True leaves this flag False unless it is set
        ''' too. Without it the option is silently dropped from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OptionsSendAccessTokenInHeaderSpecified() As Boolean
            Get
                Return Me.optionsSendAccessTokenInHeaderFieldSpecified
            End Get
            Set
                Me.optionsSendAccessTokenInHeaderFieldSpecified = value
                Me.RaisePropertyChanged("OptionsSendAccessTokenInHeaderSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 follows the access-token option. It is handled with its own independent
        ''' Specified flag, so the two options can be sent or omitted separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property OptionsSendClientCredentialsInHeader() As System.Nullable(Of Boolean)
            Get
                Return Me.optionsSendClientCredentialsInHeaderField
            End Get
            Set
                Me.optionsSendClientCredentialsInHeaderField = value
                Me.RaisePropertyChanged("OptionsSendClientCredentialsInHeader")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OptionsSendClientCredentialsInHeaderSpecified() As Boolean
            Get
                Return Me.optionsSendClientCredentialsInHeaderFieldSpecified
            End Get
            Set
                Me.optionsSendClientCredentialsInHeaderFieldSpecified = value
                Me.RaisePropertyChanged("OptionsSendClientCredentialsInHeaderSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string with no enumeration check. Whatever text is assigned is what gets
        ''' serialized at Order 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property ProviderType() As String
            Get
                Return Me.providerTypeField
            End Get
            Set
                Me.providerTypeField = value
                Me.RaisePropertyChanged("ProviderType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property RegistrationHandlerId() As String
            Get
                Return Me.registrationHandlerIdField
            End Get
            Set
                Me.registrationHandlerIdField = value
                Me.RaisePropertyChanged("RegistrationHandlerId")
            End Set
        End Property
        
        ''' <summary>
        ''' TokenUrl and UserInfoUrl are the last two elements, at Orders 14 and 15. Adding a member
        ''' between them means renumbering the Order values to keep the sequence intended.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property TokenUrl() As String
            Get
                Return Me.tokenUrlField
            End Get
            Set
                Me.tokenUrlField = value
                Me.RaisePropertyChanged("TokenUrl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property UserInfoUrl() As String
            Get
                Return Me.userInfoUrlField
            End Get
            Set
                Me.userInfoUrlField = value
                Me.RaisePropertyChanged("UserInfoUrl")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' File-attachment record carrying the raw content bytes, size, MIME-style content type, audit
    ''' stamps, flags and links to owner and parent. The related records are typed as Name objects
    ''' alongside their string identifiers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.SerializableAttribute()>  _
    Public Class Attachment
        Inherits sObject
        
        ''' <summary>
        ''' Raw content bytes. On the wire they become base64 text, so memory use and message size
        ''' grow with the file: roughly four characters for every three bytes.
        ''' </summary>
        Private bodyField() As Byte
        
        Private bodyLengthField As System.Nullable(Of Integer)
        
        Private bodyLengthFieldSpecified As Boolean
        
        Private contentTypeField As String
        
        ''' <summary>
        ''' CreatedBy, LastModifiedBy, Owner and Parent all hold objects of the Name type. This is
        ''' different from the String property Name declared further down in this class.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private isPrivateField As System.Nullable(Of Boolean)
        
        Private isPrivateFieldSpecified As Boolean
        
        Private lastModifiedByField As Name
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private nameField As String
        
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private parentField As Name
        
        Private parentIdField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer encode the bytes as base64 text. For example,
        ''' a 5-byte body is two 3-byte groups, giving 8 characters with one trailing '=' for
        ''' padding. A Nothing array becomes a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=0)>  _
        Public Property Body() As Byte()
            Get
                Return Me.bodyField
            End Get
            Set
                ' The array reference is stored as given, so later changes to the caller's array
                ' show through this property. BodyLength is not recomputed here and keeps whatever
                ' value it had.
                Me.bodyField = value
                Me.RaisePropertyChanged("Body")
            End Set
        End Property
        
        ''' <summary>
        ''' A length held separately from Body. Assigning Body does not set it, and it is only sent
        ''' when BodyLengthSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property BodyLength() As System.Nullable(Of Integer)
            Get
                Return Me.bodyLengthField
            End Get
            Set
                Me.bodyLengthField = value
                Me.RaisePropertyChanged("BodyLength")
            End Set
        End Property
        
        ''' <summary>
        ''' Governs only BodyLength. The Body array has no Specified flag, because a reference type
        ''' is either written with content or written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BodyLengthSpecified() As Boolean
            Get
                Return Me.bodyLengthFieldSpecified
            End Get
            Set
                Me.bodyLengthFieldSpecified = value
                Me.RaisePropertyChanged("BodyLengthSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ContentType() As String
            Get
                Return Me.contentTypeField
            End Get
            Set
                Me.contentTypeField = value
                Me.RaisePropertyChanged("ContentType")
            End Set
        End Property
        
        ''' <summary>
        ''' The Name object for the creator at Order 3, followed by its string identifier at Order
        ''' 4. Each is set and serialized on its own, with no check that the two agree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property CreatedBy() As Name
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        ''' <summary>
        ''' Identifier string paired with CreatedBy. A request may carry just this id and leave
        ''' CreatedBy as Nothing, which is emitted as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CreatedById() As String
            Get
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        ''' A Nullable Boolean, so an unread or unset state stays distinct from False.
        ''' IsDeletedSpecified reports whether the flag arrived in a response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        ''' Same tri-state handling as IsDeleted, through IsPrivateSpecified. Setting only the
        ''' value, without the flag, leaves the element out of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property IsPrivate() As System.Nullable(Of Boolean)
            Get
                Return Me.isPrivateField
            End Get
            Set
                Me.isPrivateField = value
                Me.RaisePropertyChanged("IsPrivate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsPrivateSpecified() As Boolean
            Get
                Return Me.isPrivateFieldSpecified
            End Get
            Set
                Me.isPrivateFieldSpecified = value
                Me.RaisePropertyChanged("IsPrivateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property LastModifiedBy() As Name
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.lastModifiedByIdField
            End Get
            Set
                Me.lastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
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
        ''' A String property that shares its identifier with the Name type used by CreatedBy,
        ''' LastModifiedBy, Owner and Parent. It serializes as an element called Name at Order 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        ''' Owner object at Order 13, followed by OwnerId at Order 14. As with the other pairs, the
        ''' object and the id string are stored in separate fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Owner() As Name
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        ''' Parent is typed as Name like the other links. ParentId at Order 16 carries the matching
        ''' identifier string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property Parent() As Name
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
        
        ''' <summary>
        ''' SystemModstamp is the final element, at Order 17. It is only written when
        ''' SystemModstampSpecified is True, and a response sets that flag when the element is
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        ''' The last Specified flag in Attachment. Like the others, it raises its own change
        ''' notification when assigned, so handlers can observe flag changes separately from value
        ''' changes.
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
    End Class
    
    ''' <summary>
    ''' Record linking a content document to another entity, carrying size, file type, title, audit
    ''' stamps and a deletion flag. Here CreatedBy and LastModifiedBy are typed as User rather than
    ''' Name, and the linked entity is typed as Contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.SerializableAttribute()>  _
    Public Class AttachedContentDocument
        Inherits sObject
        
        ''' <summary>
        ''' Object form of the document. The matching string id is kept in contentDocumentIdField,
        ''' and the two are never synchronized by this class.
        ''' </summary>
        Private contentDocumentField As ContentDocument
        
        Private contentDocumentIdField As String
        
        Private contentSizeField As System.Nullable(Of Integer)
        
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
        
        ''' <summary>
        ''' LinkedEntity is declared as Contract. The XmlSerializer will only map an element of that
        ''' type here, while LinkedEntityId stays a plain string that accepts any identifier.
        ''' </summary>
        Private linkedEntityField As Contract
        
        Private linkedEntityIdField As String
        
        Private titleField As String
        
        ''' <summary>
        ''' ContentDocument takes Order 0, the first element after the sObject members, and is
        ''' written as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ContentDocument() As ContentDocument
            Get
                Return Me.contentDocumentField
            End Get
            Set
                Me.contentDocumentField = value
                Me.RaisePropertyChanged("ContentDocument")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ContentDocumentId() As String
            Get
                Return Me.contentDocumentIdField
            End Get
            Set
                Me.contentDocumentIdField = value
                Me.RaisePropertyChanged("ContentDocumentId")
            End Set
        End Property
        
        ''' <summary>
        ''' Size as a Nullable Integer with a ContentSizeSpecified companion. Negative or zero sizes
        ''' are not rejected, and the element is only written when the flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
                Me.RaisePropertyChanged("ContentSizeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' User-typed creator at Order 3. The CreatedBy property of Attachment uses the Name type
        ''' instead, so the objects are not interchangeable between the two classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property CreatedBy() As User
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CreatedById() As String
            Get
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property FileType() As String
            Get
                Return Me.fileTypeField
            End Get
            Set
                Me.fileTypeField = value
                Me.RaisePropertyChanged("FileType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.lastModifiedByIdField
            End Get
            Set
                Me.lastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
        
        ''' <summary>
        ''' LinkedEntity at Order 11, followed by its id at Order 12. Setting LinkedEntity leaves
        ''' LinkedEntityId untouched, and the reverse is also true.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property LinkedEntity() As Contract
            Get
                Return Me.linkedEntityField
            End Get
            Set
                Me.linkedEntityField = value
                Me.RaisePropertyChanged("LinkedEntity")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property LinkedEntityId() As String
            Get
                Return Me.linkedEntityIdField
            End Get
            Set
                Me.linkedEntityIdField = value
                Me.RaisePropertyChanged("LinkedEntityId")
            End Set
        End Property
        
        ''' <summary>
        ''' Title is the last element in this type, at Order 13. A Nothing value is sent as a nil
        ''' element, and an empty string is sent as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                ' The final notification in this class, raised after the title is stored and
                ' raised even when the same string is assigned again.
                Me.RaisePropertyChanged("Title")
            End Set
        End Property
    End Class
    
End Namespace
