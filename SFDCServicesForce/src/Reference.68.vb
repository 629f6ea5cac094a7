' Defines five record classes, each derived from sObject, that carry one kind of record's fields
' to and from a SOAP service as XML in the urn:sobject.enterprise.soap.sforce.com namespace.
' XmlSerializer drives them. On output it reads each public property in ascending Order and writes
' one element per property. On input it creates the object and assigns each element it finds
' through the property setter. Every setter stores the value and then calls RaisePropertyChanged
' with the property's name. Each value-typed property is paired with an XmlIgnore Boolean
' Specified property that decides whether its element is written at all, so code that builds a
' record must set both.
Option Strict On
Option Explicit On


''' <summary>
''' These attributes apply to the whole class. XmlType maps it to the XML type of the same name in
''' the enterprise sObject namespace. Serializable lets field-based serializers copy every private
''' field below. DebuggerStepThrough makes the debugger step over these one-line getters and setters
''' instead of stopping inside them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class AuthSession
    Inherits sObject
    
    ''' <summary>
    ''' Backing field for CreatedDate; Nothing means no date is held. It is independent of
    ''' createdDateFieldSpecified, so holding a date here does not by itself put the element into
    ''' outgoing XML.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer reads and writes this flag through CreatedDateSpecified. While it is False the
    ''' CreatedDate element is left out on output. On input the serializer sets it True when it
    ''' reads the element.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private loginTypeField As String
    
    ''' <summary>
    ''' Held as a nullable Integer, so an absent value stays Nothing rather than turning into 0. For
    ''' example, a reply carrying 7200 leaves NumSecondsValid = 7200 and NumSecondsValidSpecified =
    ''' True.
    ''' </summary>
    Private numSecondsValidField As System.Nullable(Of Integer)
    
    Private numSecondsValidFieldSpecified As Boolean
    
    Private sessionSecurityLevelField As String
    
    Private sessionTypeField As String
    
    Private sourceIpField As String
    
    Private userTypeField As String
    
    ''' <summary>
    ''' Nested User record, serialized as a child element with its own fields. It is kept apart from
    ''' usersIdField and neither setter touches the other, so a caller that fills both must keep
    ''' them consistent.
    ''' </summary>
    Private usersField As User
    
    Private usersIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' Returns the stored nullable date as is. Callers should test HasValue before reading
            ' Value, because Value on an empty Nullable throws InvalidOperationException.
            Return Me.createdDateField
        End Get
        Set
            ' The value is stored before RaisePropertyChanged runs, so whatever that call does
            ' already sees the new date. There is no comparison with the old value, so assigning
            ' the same date again still makes the call.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlSerializer finds this property by the MemberName-plus-Specified naming pattern
            ' and consults it before writing CreatedDate. XmlIgnore keeps the flag itself from
            ' becoming an element.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Setting the flag never changes CreatedDate. For example, CreatedDate = Nothing with
            ' the flag True writes an element marked xsi:nil, while any date with the flag False
            ' writes no element at all.
            Me.createdDateFieldSpecified = value
            ' The flag raises its own notification under its own name, separate from the one
            ' raised when CreatedDate itself is assigned.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            ' Returns Nothing until a date is assigned or read in. The matching flag, not this
            ' value, decides whether the element is sent.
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
            ' Same pairing as CreatedDate: LastModifiedDate is written only while this flag is
            ' True, whatever date the field holds.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property LoginType() As String
        Get
            Return Me.loginTypeField
        End Get
        Set
            ' String properties have no Specified partner. Because IsNullable is true, Nothing is
            ' still written, as an empty element marked xsi:nil, while an empty string gives an
            ' empty element without that mark.
            Me.loginTypeField = value
            Me.RaisePropertyChanged("LoginType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property NumSecondsValid() As System.Nullable(Of Integer)
        Get
            ' Returns the nullable count as stored. Nothing here only means no number has been
            ' assigned or read; it is not treated as zero anywhere in this class.
            Return Me.numSecondsValidField
        End Get
        Set
            ' Assigning a number leaves NumSecondsValidSpecified as it was. Setting
            ' NumSecondsValid = 3600 alone still sends no element until the flag is also set True.
            Me.numSecondsValidField = value
            Me.RaisePropertyChanged("NumSecondsValid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumSecondsValidSpecified() As Boolean
        Get
            Return Me.numSecondsValidFieldSpecified
        End Get
        Set
            ' Writing True here with NumSecondsValid left at Nothing makes the serializer emit the
            ' element as xsi:nil.
            Me.numSecondsValidFieldSpecified = value
            Me.RaisePropertyChanged("NumSecondsValidSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property SessionSecurityLevel() As String
        Get
            Return Me.sessionSecurityLevelField
        End Get
        Set
            Me.sessionSecurityLevelField = value
            ' The text passed to RaisePropertyChanged is not tied to the property by the compiler.
            ' Renaming the property means changing this literal by hand.
            Me.RaisePropertyChanged("SessionSecurityLevel")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property SourceIp() As String
        Get
            ' Holds the address as plain text exactly as assigned or received; nothing in this
            ' class parses or checks its form.
            Return Me.sourceIpField
        End Get
        Set
            Me.sourceIpField = value
            Me.RaisePropertyChanged("SourceIp")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Users() As User
        Get
            Return Me.usersField
        End Get
        Set
            ' Stores the reference itself, so later changes made through that User object are
            ' visible here without another call to this setter.
            Me.usersField = value
            Me.RaisePropertyChanged("Users")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property UsersId() As String
        Get
            Return Me.usersIdField
        End Get
        Set
            ' Order 9 makes UsersId the last element in this class's own sequence. Setting it
            ' leaves Users unchanged.
            Me.usersIdField = value
            Me.RaisePropertyChanged("UsersId")
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class AuthProvider
    Inherits sObject
    
    ''' <summary>
    ''' AuthProvider uses the same layout: one private backing field per property, plus a Boolean
    ''' flag for each nullable value-typed one. Serializable copies these fields, while
    ''' XmlSerializer works only through the public properties.
    ''' </summary>
    Private authorizeUrlField As String
    
    Private consumerKeyField As String
    
    ''' <summary>
    ''' Kept as a plain string and serialized like any other element, so whatever is assigned here
    ''' goes into the outgoing XML with the rest of the record.
    ''' </summary>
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
    ''' Nullable Boolean with three states: True, False and Nothing. False is a real value and is
    ''' written when the matching flag is set, so it is not confused with an unset field.
    ''' </summary>
    Private optionsSendAccessTokenInHeaderField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Without this flag set True, neither True nor False for OptionsSendAccessTokenInHeader
    ''' reaches the XML.
    ''' </summary>
    Private optionsSendAccessTokenInHeaderFieldSpecified As Boolean
    
    Private optionsSendClientCredentialsInHeaderField As System.Nullable(Of Boolean)
    
    Private optionsSendClientCredentialsInHeaderFieldSpecified As Boolean
    
    Private providerTypeField As String
    
    Private registrationHandlerIdField As String
    
    Private tokenUrlField As String
    
    Private userInfoUrlField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AuthorizeUrl() As String
        Get
            Return Me.authorizeUrlField
        End Get
        Set
            ' Order runs 0 to 15 in this class. XmlSerializer writes and expects elements in
            ' ascending Order, and once any serialized member of a class carries Order, every one
            ' must, so a new property needs its own value.
            Me.authorizeUrlField = value
            Me.RaisePropertyChanged("AuthorizeUrl")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Same storage pattern as in AuthSession. Assigning CreatedDate here does not touch
            ' CreatedDateSpecified.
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptionsSendAccessTokenInHeaderSpecified() As Boolean
        Get
            ' Read by XmlSerializer under the Specified naming pattern; it is never written out
            ' itself because of XmlIgnore.
            Return Me.optionsSendAccessTokenInHeaderFieldSpecified
        End Get
        Set
            Me.optionsSendAccessTokenInHeaderFieldSpecified = value
            Me.RaisePropertyChanged("OptionsSendAccessTokenInHeaderSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property OptionsSendClientCredentialsInHeader() As System.Nullable(Of Boolean)
        Get
            Return Me.optionsSendClientCredentialsInHeaderField
        End Get
        Set
            ' Stores the nullable value and then raises the notification. The paired flag below
            ' must be set separately for the value to be sent.
            Me.optionsSendClientCredentialsInHeaderField = value
            Me.RaisePropertyChanged("OptionsSendClientCredentialsInHeader")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property ProviderType() As String
        Get
            Return Me.providerTypeField
        End Get
        Set
            ' Stored as free text; nothing here limits it to a fixed set of values.
            Me.providerTypeField = value
            Me.RaisePropertyChanged("ProviderType")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Attachment
    Inherits sObject
    
    ''' <summary>
    ''' Raw file content. DataType base64Binary on Body makes the serializer write these bytes as
    ''' base64 text and decode them on input. For example, the three bytes 1, 2, 3 travel as the
    ''' four characters AQID.
    ''' </summary>
    Private bodyField() As Byte
    
    ''' <summary>
    ''' Separate from bodyField: assigning Body does not update it. For the three-byte body above
    ''' Body.Length is 3, but BodyLength stays whatever was last assigned or read.
    ''' </summary>
    Private bodyLengthField As System.Nullable(Of Integer)
    
    Private bodyLengthFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    ''' <summary>
    ''' Typed as Name rather than User, so the creator comes back as a Name object. createdByIdField
    ''' holds the id as text, and the two are set independently.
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=0)>  _
    Public Property Body() As Byte()
        Get
            ' Returns the same array instance that is stored. Writing into the returned array
            ' changes this record's content without any call to RaisePropertyChanged.
            Return Me.bodyField
        End Get
        Set
            ' Stores the caller's array reference without copying it, so later edits the caller
            ' makes to that array also show here.
            Me.bodyField = value
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property BodyLength() As System.Nullable(Of Integer)
        Get
            Return Me.bodyLengthField
        End Get
        Set
            ' Stores the length as given. Nothing compares it with Body, and it is only sent while
            ' BodyLengthSpecified is True.
            Me.bodyLengthField = value
            Me.RaisePropertyChanged("BodyLength")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BodyLengthSpecified() As Boolean
        Get
            Return Me.bodyLengthFieldSpecified
        End Get
        Set
            ' Set this True together with BodyLength when the length should be sent; left False,
            ' the element is omitted.
            Me.bodyLengthFieldSpecified = value
            Me.RaisePropertyChanged("BodyLengthSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            ' The id text and the CreatedBy object above are separate elements in the XML, one
            ' after the other by Order 3 and 4.
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' Nullable Boolean. Nothing means no value was assigned or read, which differs from an
            ' explicit False.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property IsPrivate() As System.Nullable(Of Boolean)
        Get
            ' In Visual Basic an If test on this value takes the Else branch when it is Nothing,
            ' the same as for False. Code that must tell the two apart has to check HasValue.
            Return Me.isPrivateField
        End Get
        Set
            Me.isPrivateField = value
            Me.RaisePropertyChanged("IsPrivate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPrivateSpecified() As Boolean
        Get
            Return Me.isPrivateFieldSpecified
        End Get
        Set
            ' Controls only whether IsPrivate is written; the stored IsPrivate value is kept even
            ' while this flag is False.
            Me.isPrivateFieldSpecified = value
            Me.RaisePropertyChanged("IsPrivateSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            ' Owner holds a Name object while OwnerId holds text. Each setter changes only its own
            ' field.
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property Parent() As Name
        Get
            Return Me.parentField
        End Get
        Set
            ' Stores the reference to the parent Name object as given; ParentId is not derived
            ' from it.
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' SystemModstamp follows the same nullable-date pattern as CreatedDate and
            ' LastModifiedDate, with its own Specified flag below.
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
            ' The last flag in Attachment. Like the others, it is excluded from the XML by
            ' XmlIgnore and only gates whether SystemModstamp is written.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class AttachedContentDocument
    Inherits sObject
    
    ''' <summary>
    ''' Nested ContentDocument record, serialized as a child element. contentDocumentIdField carries
    ''' the id separately and is not filled from this object.
    ''' </summary>
    Private contentDocumentField As ContentDocument
    
    Private contentDocumentIdField As String
    
    ''' <summary>
    ''' Nullable size value. It stays Nothing until assigned or read, and is only sent while
    ''' contentSizeFieldSpecified is True.
    ''' </summary>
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
    ''' Typed as Contract, so only a Contract, or a type derived from it, can be held here, while
    ''' linkedEntityIdField holds any id as text.
    ''' </summary>
    Private linkedEntityField As Contract
    
    Private linkedEntityIdField As String
    
    Private titleField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ContentSize() As System.Nullable(Of Integer)
        Get
            Return Me.contentSizeField
        End Get
        Set
            ' Assigning a size such as 2048 leaves ContentSizeSpecified unchanged; that flag must
            ' also be True for 2048 to be written.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' CreatedBy here is a User, unlike Attachment where it is a Name. Each class keeps its
            ' own property types.
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property LinkedEntity() As Contract
        Get
            Return Me.linkedEntityField
        End Get
        Set
            ' Stores the Contract reference directly; changes made later through that object show
            ' here too.
            Me.linkedEntityField = value
            Me.RaisePropertyChanged("LinkedEntity")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            ' Order 13 makes Title the last element of this class's own sequence.
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class AssignmentRule
    Inherits sObject
    
    ''' <summary>
    ''' Nullable Boolean for Active. Nothing is kept apart from False, and activeFieldSpecified
    ''' decides whether either is sent.
    ''' </summary>
    Private activeField As System.Nullable(Of Boolean)
    
    Private activeFieldSpecified As Boolean
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    ''' <summary>
    ''' Held as plain text; nothing in this class checks it against any list of record types.
    ''' </summary>
    Private sobjectTypeField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Active() As System.Nullable(Of Boolean)
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("Active")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActiveSpecified() As Boolean
        Get
            Return Me.activeFieldSpecified
        End Get
        Set
            ' Setting ActiveSpecified True while Active is Nothing sends an element marked xsi:nil
            ' for Active.
            Me.activeFieldSpecified = value
            Me.RaisePropertyChanged("ActiveSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property SobjectType() As String
        Get
            Return Me.sobjectTypeField
        End Get
        Set
            ' Stores the text and then calls RaisePropertyChanged with "SobjectType", spelled to
            ' match the property.
            Me.sobjectTypeField = value
            Me.RaisePropertyChanged("SobjectType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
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
            ' As with every Specified flag in this file, the setter changes only the flag and
            ' raises its own notification; SystemModstamp keeps its value.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
