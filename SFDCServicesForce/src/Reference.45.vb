Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Serializable lets the fields go through runtime serialization, DebuggerStepThrough makes the
''' debugger step over these members, DesignerCategory("code") opens the class in code view, and
''' XmlType places its XML form in the sObject enterprise namespace. Fifteen serialized properties
''' run from Order 0 (CreatedBy) to Order 14 (Title). A new property needs an Order value that fits
''' among its neighbours, because XmlSerializer rejects a class in which some serialized members
''' carry Order and others do not.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class NoteAndAttachment
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Holds the related User record independently of createdByIdField, so assigning one leaves the
    ''' other unchanged.
    ''' </summary>
    Private createdByField As User
    
    ''' <summary>
    ''' An identifier string with no Specified partner, so XmlSerializer decides from the reference
    ''' alone. Nothing is still emitted, as an xsi:nil element, rather than omitted.
    ''' </summary>
    Private createdByIdField As String
    
    ''' <summary>
    ''' Held as Nullable(Of Date) so a nil element can deserialize to Nothing. Whether the element
    ''' is emitted depends on createdDateFieldSpecified, not on whether this field has a value.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False, so a new object leaves CreatedDate out of its XML even after a date is
    ''' assigned, until CreatedDateSpecified is set to True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A nullable Boolean, so False and Nothing are distinct states and serialize differently once
    ''' the flag below is True.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' IsNote exists here but not in Note. Note fills that slot by putting Body at Order 0, so both
    ''' classes still end with Title at Order 14.
    ''' </summary>
    Private isNoteField As System.Nullable(Of Boolean)
    
    Private isNoteFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same tri-state shape as isDeletedField, with its own independent Specified flag.
    ''' </summary>
    Private isPrivateField As System.Nullable(Of Boolean)
    
    Private isPrivateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with lastModifiedByIdField in the same way as the CreatedBy pair, and equally
    ''' unsynchronized.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Timestamp with its own Specified flag. Without that flag set, a value assigned here never
    ''' reaches the XML.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Owner record. Setting it does not derive or check ownerIdField.
    ''' </summary>
    Private ownerField As User
    
    Private ownerIdField As String
    
    ''' <summary>
    ''' Typed as Name rather than User, but paired with parentIdField in the same way the User
    ''' fields pair with their Id strings.
    ''' </summary>
    Private parentField As Name
    
    Private parentIdField As String
    
    ''' <summary>
    ''' Nullable timestamp, paired with systemModstampFieldSpecified below.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain string with no flag. The serializer writes an xsi:nil element when this is Nothing.
    ''' </summary>
    Private titleField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            ' Returns the stored reference with no lazy creation, so it is Nothing until assigned
            ' or deserialized.
            Return Me.createdByField
        End Get
        Set
            ' The field is written before the notification, so anything reacting to
            ' RaisePropertyChanged and reading CreatedBy sees the new User.
            Me.createdByField = value
            ' The literal must match the property name exactly. If the property is renamed and
            ' this string is not, the name passed to RaisePropertyChanged no longer matches.
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            ' Stores any string, including empty or Nothing, without checking its format or its
            ' agreement with CreatedBy.
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Assigning a date does not touch CreatedDateSpecified. For example, setting
            ' CreatedDate while the flag is still False produces XML with no CreatedDate element.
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
            ' When XmlSerializer reads a CreatedDate element it sets this to True, so after
            ' deserialization the flag records whether the element was present.
            Me.createdDateFieldSpecified = value
            ' The flag raises its change under its own name, so setting CreatedDate and then
            ' CreatedDateSpecified produces two separate notifications.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' When serialized, IsDeleted has three outcomes: flag False omits the element, flag
            ' True with Nothing writes xsi:nil, and flag True with True or False writes that
            ' literal.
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
            ' Must be set to True for an explicit IsDeleted value to be sent. Setting it back to
            ' False drops the element without clearing the stored value.
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsNote() As System.Nullable(Of Boolean)
        Get
            Return Me.isNoteField
        End Get
        Set
            ' Stored as given. No check relates IsNote to any other property of this class.
            Me.isNoteField = value
            Me.RaisePropertyChanged("IsNote")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsNoteSpecified() As Boolean
        Get
            Return Me.isNoteFieldSpecified
        End Get
        Set
            ' Controls emission of IsNote only. The flags for the other nullable properties are
            ' separate fields and must be set one by one.
            Me.isNoteFieldSpecified = value
            Me.RaisePropertyChanged("IsNoteSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property IsPrivate() As System.Nullable(Of Boolean)
        Get
            Return Me.isPrivateField
        End Get
        Set
            ' IsPrivate keeps Order 5, the same slot it has in Note.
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
            ' Set by the serializer when an IsPrivate element is read, and by callers before
            ' sending.
            Me.isPrivateFieldSpecified = value
            Me.RaisePropertyChanged("IsPrivateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            ' Order 6 starts the LastModified group, which runs through Order 8.
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            ' Not derived from LastModifiedBy. Each is assigned separately.
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' As with CreatedDate, a new timestamp needs LastModifiedDateSpecified set to True
            ' before it appears in the XML.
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
            ' Left False, the serializer omits LastModifiedDate even when the field holds a date.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set
            ' Setting Owner leaves OwnerId unchanged, so both must be set if they are to agree.
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            ' Order 10 places OwnerId directly after Owner in the element sequence.
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Parent() As Name
        Get
            Return Me.parentField
        End Get
        Set
            ' Parent at Order 11 and ParentId at Order 12 follow the same object-then-identifier
            ' ordering as the other pairs.
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            ' Accepts any string. Nothing is serialized as xsi:nil.
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' A third timestamp, alongside CreatedDate and LastModifiedDate, with its own emission
            ' flag.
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
            ' Setting this flag after assigning SystemModstamp is what makes the timestamp part of
            ' the output.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            ' Title is the last element, at Order 14. A property added after it needs a higher
            ' Order.
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Note
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Note has NoteAndAttachment's layout without IsNote, plus a String Body first at Order 0. The
    ''' following orders shift by one until IsPrivate again takes Order 5 and Title again lands at
    ''' Order 14, fifteen serialized properties in all.
    ''' </summary>
    Private bodyField As String
    
    ''' <summary>
    ''' Same User-reference pattern as NoteAndAttachment, but serialized at Order 1 here because
    ''' Body takes Order 0.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable creation date, governed by the Specified field that follows.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' IsPrivate is the only flag property besides IsDeleted in this class, since Note has no
    ''' IsNote.
    ''' </summary>
    Private isPrivateField As System.Nullable(Of Boolean)
    
    Private isPrivateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private ownerField As User
    
    Private ownerIdField As String
    
    ''' <summary>
    ''' Typed Name, matching NoteAndAttachment.Parent.
    ''' </summary>
    Private parentField As Name
    
    Private parentIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Body() As String
        Get
            ' Returns the text exactly as stored. No trimming or length check is applied in either
            ' direction.
            Return Me.bodyField
        End Get
        Set
            ' Body is a String here, unlike MailmergeTemplate.Body, which holds bytes serialized
            ' as base64.
            Me.bodyField = value
            ' The notification name is "Body", the same literal MailmergeTemplate uses for its
            ' unrelated byte-array property.
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' Assigning CreatedBy does not update CreatedById.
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
            ' CreatedDate sits at Order 3 here, one later than in NoteAndAttachment, because Body
            ' comes first.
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
            ' Must be True for CreatedDate to be written. The serializer also sets it on reading
            ' the element.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' IsDeleted at Order 4, directly after CreatedDate, since this class has no IsNote.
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
            ' Independent of IsPrivateSpecified. Each nullable value has its own switch.
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property IsPrivate() As System.Nullable(Of Boolean)
        Get
            Return Me.isPrivateField
        End Get
        Set
            ' From Order 5 onward, the Order values match NoteAndAttachment one for one.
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
            ' Left False, IsPrivate is omitted whatever value it holds.
            Me.isPrivateFieldSpecified = value
            Me.RaisePropertyChanged("IsPrivateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            ' Stored without touching LastModifiedById.
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' A new timestamp needs LastModifiedDateSpecified set to True to appear in the XML.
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
            ' Raises its own notification, separate from the one for LastModifiedDate.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set
            ' Owner and OwnerId are set separately, and nothing reconciles them.
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Parent() As Name
        Get
            Return Me.parentField
        End Get
        Set
            ' Parent is stored as given. Nothing requires it to match ParentId.
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            ' A Nothing ParentId is written as an xsi:nil element, not omitted.
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' SystemModstamp at Order 13, immediately before Title.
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
            ' Controls whether SystemModstamp is written. The serializer sets it to True when the
            ' element is read.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            ' Last serialized member of Note.
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class MobileDeviceRegistrar
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' MobileDeviceRegistrar has eighteen serialized properties at Orders 0 through 17. Four of
    ''' them (CreatedDate, IsDeleted, LastModifiedDate and SystemModstamp) have Specified flags. It
    ''' has no Owner or Parent members, and every non-User property besides those four is a String.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free text. The setter applies no format or uniqueness check.
    ''' </summary>
    Private developerNameField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as an arbitrary string. No culture parsing happens here.
    ''' </summary>
    Private languageField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' MasterLabel at Order 9 sits between the LastModified group and the Mdm group.
    ''' </summary>
    Private masterLabelField As String
    
    ''' <summary>
    ''' The five Mdm strings, at Orders 10 to 14, are stored and serialized as plain element text
    ''' like the other strings, and nothing in this class treats them differently.
    ''' </summary>
    Private mdmProviderApiAccessTokenField As String
    
    Private mdmProviderApiPasswordField As String
    
    Private mdmProviderApiUsernameField As String
    
    ''' <summary>
    ''' Kept as a String with no URI parsing, so the setter accepts any text, whether empty or
    ''' malformed.
    ''' </summary>
    Private mdmProviderEnrollEndpointField As String
    
    Private mdmProviderPushAppEndpointField As String
    
    ''' <summary>
    ''' NamespacePrefix at Order 15, followed by Provider at 16.
    ''' </summary>
    Private namespacePrefixField As String
    
    ''' <summary>
    ''' Any string is accepted. No list of allowed values is enforced.
    ''' </summary>
    Private providerField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' The last of the four emission flags in this class. It raises its change as
    ''' "SystemModstampSpecified".
    ''' </summary>
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Setting CreatedDate leaves CreatedDateSpecified as it was, so a new record needs
            ' both to send a date.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            ' Accepts Nothing, which is serialized as an xsi:nil DeveloperName element.
            Me.developerNameField = value
            Me.RaisePropertyChanged("DeveloperName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' IsDeleted here has Order 4, because DeveloperName sits between CreatedDate and
            ' IsDeleted.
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
            ' Governs only IsDeleted. Each String property in this class is written whenever the
            ' object is serialized.
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Language() As String
        Get
            Return Me.languageField
        End Get
        Set
            ' Raises "Language", which matches the property name exactly as the other setters do.
            Me.languageField = value
            Me.RaisePropertyChanged("Language")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' Has no effect on the XML unless LastModifiedDateSpecified is True.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            Me.masterLabelField = value
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property MdmProviderApiAccessToken() As String
        Get
            Return Me.mdmProviderApiAccessTokenField
        End Get
        Set
            ' Stores the new value and raises its notification like the other setters, with no
            ' extra handling.
            Me.mdmProviderApiAccessTokenField = value
            Me.RaisePropertyChanged("MdmProviderApiAccessToken")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property MdmProviderApiPassword() As String
        Get
            Return Me.mdmProviderApiPasswordField
        End Get
        Set
            ' Same store-then-notify sequence as MdmProviderApiAccessToken, at Order 11.
            Me.mdmProviderApiPasswordField = value
            Me.RaisePropertyChanged("MdmProviderApiPassword")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property MdmProviderApiUsername() As String
        Get
            Return Me.mdmProviderApiUsernameField
        End Get
        Set
            Me.mdmProviderApiUsernameField = value
            Me.RaisePropertyChanged("MdmProviderApiUsername")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property MdmProviderEnrollEndpoint() As String
        Get
            Return Me.mdmProviderEnrollEndpointField
        End Get
        Set
            ' No validation. An empty string is stored and serialized as an empty element.
            Me.mdmProviderEnrollEndpointField = value
            Me.RaisePropertyChanged("MdmProviderEnrollEndpoint")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property MdmProviderPushAppEndpoint() As String
        Get
            Return Me.mdmProviderPushAppEndpointField
        End Get
        Set
            ' Order 14 closes the Mdm group before NamespacePrefix.
            Me.mdmProviderPushAppEndpointField = value
            Me.RaisePropertyChanged("MdmProviderPushAppEndpoint")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property Provider() As String
        Get
            Return Me.providerField
        End Get
        Set
            ' Provider is stored independently of the Mdm fields. No dependency between them is
            ' checked.
            Me.providerField = value
            Me.RaisePropertyChanged("Provider")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' SystemModstamp at Order 17, the highest Order in this class.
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
            ' Must be True for SystemModstamp to be serialized.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class MailmergeTemplate
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' MailmergeTemplate has fourteen serialized properties at Orders 0 through 13. Six of them
    ''' have Specified flags, covering BodyLength and LastUsedDate as well as the creation,
    ''' deletion, modification and system timestamps. Body is the only byte-array member in the
    ''' file.
    ''' </summary>
    Private bodyField() As Byte
    
    ''' <summary>
    ''' A nullable length kept separately from bodyField. Nothing here derives it from the array.
    ''' </summary>
    Private bodyLengthField As System.Nullable(Of Integer)
    
    Private bodyLengthFieldSpecified As Boolean
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free text, serialized as xsi:nil when Nothing.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Any string, including Nothing or an empty value, is stored as given.
    ''' </summary>
    Private filenameField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A fourth timestamp in this class, with its own Specified flag, so it can be sent or omitted
    ''' independently.
    ''' </summary>
    Private lastUsedDateField As System.Nullable(Of Date)
    
    Private lastUsedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain String. Unlike Parent in the other classes, which is typed Name, this Name property
    ''' holds text.
    ''' </summary>
    Private nameField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=0)>  _
    Public Property Body() As Byte()
        Get
            ' Returns the stored array instance itself, so changing its elements changes what this
            ' object will serialize.
            Return Me.bodyField
        End Get
        Set
            ' DataType base64Binary makes XmlSerializer write the bytes as base64 text. For
            ' example, a 3-byte array becomes 4 characters, and a 4-byte array becomes 8 with
            ' padding.
            Me.bodyField = value
            ' A notification is raised only when the array reference is assigned, not when
            ' elements of an existing array change.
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
            ' Setting BodyLength neither resizes nor checks Body. If a 10-byte array is assigned
            ' to Body, BodyLength keeps its old value until the caller sets it to 10 and sets
            ' BodyLengthSpecified to True.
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
            ' Left False, BodyLength is omitted even when Body is present.
            Me.bodyLengthFieldSpecified = value
            Me.RaisePropertyChanged("BodyLengthSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' CreatedBy moves to Order 2 here, after Body and BodyLength.
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Needs CreatedDateSpecified set to True before the date is written.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            ' Description at Order 5 and Filename at Order 6 sit between CreatedDate and
            ' IsDeleted.
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Filename() As String
        Get
            Return Me.filenameField
        End Get
        Set
            ' Any string is accepted, including Nothing, which serializes as xsi:nil.
            Me.filenameField = value
            Me.RaisePropertyChanged("Filename")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' IsDeleted at Order 7 here. Its Order value differs in each class, so copying Order
            ' values between classes gives the wrong sequence.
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
            ' Set by the serializer when an IsDeleted element is read.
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
            ' Stored without touching LastModifiedById.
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
            ' Writing a date here has no effect on the output until LastModifiedDateSpecified is
            ' True.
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
    Public Property LastUsedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastUsedDateField
        End Get
        Set
            ' LastUsedDate at Order 11 comes after the LastModified group and before Name.
            Me.lastUsedDateField = value
            Me.RaisePropertyChanged("LastUsedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastUsedDateSpecified() As Boolean
        Get
            Return Me.lastUsedDateFieldSpecified
        End Get
        Set
            ' Controls LastUsedDate only. Clearing it omits the element but keeps the stored date.
            Me.lastUsedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastUsedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' Raises "Name", the same text as the type used for Parent in the other classes, but
            ' here it names a String property.
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' SystemModstamp at Order 13 is the last serialized property of this class.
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
            ' Final flag of the file. Like the others, it must be set explicitly for
            ' SystemModstamp to be sent.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
