' Declares XML-serializable record classes for four object types in the enterprise SOAP namespace
' named on each class. Each class inherits sObject and keeps one private backing field per public
' property. Every setter stores its value and then calls the inherited RaisePropertyChanged with
' the property's name as a literal string. Value-typed properties are Nullable and paired with a
' Boolean XxxSpecified property: XmlSerializer never writes that flag as an element, but reads it
' to decide whether the paired element is emitted at all. Order numbers fix the element sequence
' within each class, and IsNullable:=true makes a Nothing value serialize as an explicit xsi:nil
' element instead of being dropped.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class LoginIp
    Inherits sObject
    
    ''' <summary>
    ''' Reference-typed fields like this one have no Specified companion, so Nothing is not the same
    ''' as absent: because the property is IsNullable:=true, a Nothing string is still written as an
    ''' element marked xsi:nil.
    ''' </summary>
    Private challengeMethodField As String
    
    ''' <summary>
    ''' Storing a date here does not by itself put it in the XML; challengeSentDateFieldSpecified
    ''' decides that, so callers must set both.
    ''' </summary>
    Private challengeSentDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' A Boolean field starts as False, so a new LoginIp omits ChallengeSentDate from output until
    ''' ChallengeSentDateSpecified is set True. When XmlSerializer reads XML that contains the
    ''' element, it sets this flag True.
    ''' </summary>
    Private challengeSentDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Follows the same value-plus-flag pairing as challengeSentDateField; the two date pairs are
    ''' independent of each other.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Combined with its flag this gives several outputs: flag False writes nothing whatever the
    ''' value; flag True with True writes &lt;IsAuthenticated&gt;true&lt;/IsAuthenticated&gt;; flag
    ''' True with Nothing writes an xsi:nil element.
    ''' </summary>
    Private isAuthenticatedField As System.Nullable(Of Boolean)
    
    Private isAuthenticatedFieldSpecified As Boolean
    
    Private sourceIpField As String
    
    ''' <summary>
    ''' Holds a nested User written as a child element with its own members. Nothing here keeps it
    ''' in step with usersIdField, so each must be set on its own.
    ''' </summary>
    Private usersField As User
    
    ''' <summary>
    ''' A plain string identifier kept separately from the Users object; a setter of one never
    ''' touches the other.
    ''' </summary>
    Private usersIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ChallengeMethod() As String
        Get
            ' Returns the stored field unchanged, with no default or conversion, so a never-set
            ' value reads back as Nothing.
            Return Me.challengeMethodField
        End Get
        Set
            ' The field is assigned before the notification, so a handler that reads
            ' ChallengeMethod sees the new value. There is no comparison with the old value, so
            ' assigning the same string again still notifies.
            Me.challengeMethodField = value
            ' The name is a literal string. Renaming the property without editing this string
            ' makes the notification report a name that no longer exists on the class.
            Me.RaisePropertyChanged("ChallengeMethod")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ChallengeSentDate() As System.Nullable(Of Date)
        Get
            Return Me.challengeSentDateField
        End Get
        Set
            ' Setting the date does not change ChallengeSentDateSpecified; a value assigned here
            ' can still be left out of serialized output.
            Me.challengeSentDateField = value
            Me.RaisePropertyChanged("ChallengeSentDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ChallengeSentDateSpecified() As Boolean
        Get
            Return Me.challengeSentDateFieldSpecified
        End Get
        Set
            ' The flag is XmlIgnore-attributed, so it never becomes an element itself. It only
            ' gates whether ChallengeSentDate, at Order 1, is written.
            Me.challengeSentDateFieldSpecified = value
            ' Changing the flag raises its own notification under the Specified name, separate
            ' from the one for ChallengeSentDate.
            Me.RaisePropertyChanged("ChallengeSentDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Assigning Nothing here while CreatedDateSpecified stays True serializes as
            ' <CreatedDate xsi:nil="true"/>, not as an omitted element.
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
            ' Toggling this flag is the only way to include or drop CreatedDate on output; the
            ' stored date is kept either way.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property IsAuthenticated() As System.Nullable(Of Boolean)
        Get
            Return Me.isAuthenticatedField
        End Get
        Set
            ' Nullable(Of Boolean) accepts Nothing, True or False; only IsAuthenticatedSpecified
            ' controls whether any of them reach the XML.
            Me.isAuthenticatedField = value
            Me.RaisePropertyChanged("IsAuthenticated")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsAuthenticatedSpecified() As Boolean
        Get
            Return Me.isAuthenticatedFieldSpecified
        End Get
        Set
            ' Order numbers skip Specified properties, so IsAuthenticated is 3 and SourceIp is 4
            ' with no gap for this flag.
            Me.isAuthenticatedFieldSpecified = value
            Me.RaisePropertyChanged("IsAuthenticatedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property SourceIp() As String
        Get
            Return Me.sourceIpField
        End Get
        Set
            ' The setter does no format checks, so any string, including Nothing or empty, is
            ' stored and serialized as given.
            Me.sourceIpField = value
            Me.RaisePropertyChanged("SourceIp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Users() As User
        Get
            Return Me.usersField
        End Get
        Set
            ' Only the reference is stored; later changes to the same User object are not seen by
            ' this setter and raise no notification here.
            Me.usersField = value
            Me.RaisePropertyChanged("Users")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property UsersId() As String
        Get
            Return Me.usersIdField
        End Get
        Set
            ' This is the last element of LoginIp, at Order 6; a new element added after it needs
            ' Order 7 so the sequence stays unique.
            Me.usersIdField = value
            Me.RaisePropertyChanged("UsersId")
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class LoginHistory
    Inherits sObject
    
    ''' <summary>
    ''' Every LoginHistory field except loginTimeField is a String, so LoginTime is the only
    ''' property in this class with a Specified flag.
    ''' </summary>
    Private apiTypeField As String
    
    ''' <summary>
    ''' Kept as a string, so version text is stored exactly as received, with no numeric parsing or
    ''' comparison.
    ''' </summary>
    Private apiVersionField As String
    
    Private applicationField As String
    
    Private browserField As String
    
    Private clientVersionField As String
    
    ''' <summary>
    ''' Order here is 5, between ClientVersion at 4 and LoginType at 6; its Specified flag takes no
    ''' Order slot.
    ''' </summary>
    Private loginTimeField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False, so a LoginHistory built in code omits LoginTime from output until
    ''' LoginTimeSpecified is set True, even after LoginTime is assigned.
    ''' </summary>
    Private loginTimeFieldSpecified As Boolean
    
    Private loginTypeField As String
    
    Private loginUrlField As String
    
    Private platformField As String
    
    Private sourceIpField As String
    
    Private statusField As String
    
    Private userIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApiType() As String
        Get
            Return Me.apiTypeField
        End Get
        Set
            Me.apiTypeField = value
            ' The notification follows the assignment, matching every other setter in this file,
            ' so handlers always observe the stored value.
            Me.RaisePropertyChanged("ApiType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ApiVersion() As String
        Get
            Return Me.apiVersionField
        End Get
        Set
            Me.apiVersionField = value
            Me.RaisePropertyChanged("ApiVersion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property Application() As String
        Get
            Return Me.applicationField
        End Get
        Set
            Me.applicationField = value
            ' The property name Application is passed as a literal string; it does not refer to
            ' any application object.
            Me.RaisePropertyChanged("Application")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Browser() As String
        Get
            Return Me.browserField
        End Get
        Set
            Me.browserField = value
            Me.RaisePropertyChanged("Browser")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ClientVersion() As String
        Get
            Return Me.clientVersionField
        End Get
        Set
            Me.clientVersionField = value
            Me.RaisePropertyChanged("ClientVersion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LoginTime() As System.Nullable(Of Date)
        Get
            ' Returns the Nullable value as stored. A caller must check HasValue before reading
            ' .Value, or a Nothing date throws.
            Return Me.loginTimeField
        End Get
        Set
            ' Storing the time leaves LoginTimeSpecified unchanged; set both for the time to be
            ' written.
            Me.loginTimeField = value
            Me.RaisePropertyChanged("LoginTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LoginTimeSpecified() As Boolean
        Get
            Return Me.loginTimeFieldSpecified
        End Get
        Set
            Me.loginTimeFieldSpecified = value
            ' Notifies under LoginTimeSpecified, so a listener watching only LoginTime does not
            ' see inclusion being switched on or off.
            Me.RaisePropertyChanged("LoginTimeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LoginType() As String
        Get
            Return Me.loginTypeField
        End Get
        Set
            Me.loginTypeField = value
            Me.RaisePropertyChanged("LoginType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LoginUrl() As String
        Get
            Return Me.loginUrlField
        End Get
        Set
            Me.loginUrlField = value
            ' Stored as a plain string; the setter does not parse or check the URL it receives.
            Me.RaisePropertyChanged("LoginUrl")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Platform() As String
        Get
            Return Me.platformField
        End Get
        Set
            Me.platformField = value
            Me.RaisePropertyChanged("Platform")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property SourceIp() As String
        Get
            Return Me.sourceIpField
        End Get
        Set
            Me.sourceIpField = value
            ' Same element name as LoginIp.SourceIp, but the two classes share no storage or code;
            ' each keeps its own field.
            Me.RaisePropertyChanged("SourceIp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            ' Any string is accepted; no set of allowed status values is enforced here.
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
            ' UserId closes LoginHistory at Order 11. Order must stay unique within the class, and
            ' XmlSerializer requires that either every element carries Order or none does.
            Me.RaisePropertyChanged("UserId")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class LeadStatus
    Inherits sObject
    
    ''' <summary>
    ''' A nested User for the creator, kept apart from createdByIdField; keeping the object and the
    ''' id consistent is left to the caller.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with isConvertedFieldSpecified; with the flag False the element is omitted, even when
    ''' a value is set.
    ''' </summary>
    Private isConvertedField As System.Nullable(Of Boolean)
    
    Private isConvertedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same pattern as isConvertedField; the two Boolean pairs are set and serialized
    ''' independently.
    ''' </summary>
    Private isDefaultField As System.Nullable(Of Boolean)
    
    Private isDefaultFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private masterLabelField As String
    
    ''' <summary>
    ''' Nullable(Of Integer) paired with a flag. For example, SortOrder = 3 with SortOrderSpecified
    ''' False writes nothing; with the flag True it writes &lt;SortOrder&gt;3&lt;/SortOrder&gt;.
    ''' </summary>
    Private sortOrderField As System.Nullable(Of Integer)
    
    Private sortOrderFieldSpecified As Boolean
    
    ''' <summary>
    ''' Another date pair; LeadStatus carries four value-plus-flag pairs and five of them are dates
    ''' or numbers in total.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            ' Replacing the User reference notifies even when the same instance is assigned again,
            ' since no equality check is made.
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
    Public Property IsConverted() As System.Nullable(Of Boolean)
        Get
            Return Me.isConvertedField
        End Get
        Set
            Me.isConvertedField = value
            ' Assigning Nothing here keeps IsConvertedSpecified as it was; if that flag is True
            ' the result is an xsi:nil element.
            Me.RaisePropertyChanged("IsConverted")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDefault() As System.Nullable(Of Boolean)
        Get
            Return Me.isDefaultField
        End Get
        Set
            Me.isDefaultField = value
            ' IsDefault is stored as given. Nothing in this class checks it against other
            ' LeadStatus records.
            Me.RaisePropertyChanged("IsDefault")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDefaultSpecified() As Boolean
        Get
            Return Me.isDefaultFieldSpecified
        End Get
        Set
            Me.isDefaultFieldSpecified = value
            Me.RaisePropertyChanged("IsDefaultSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            ' LastModifiedDate and its flag sit at Order 7 next to LastModifiedBy and
            ' LastModifiedById at 5 and 6; the flag itself has no Order.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            Me.masterLabelField = value
            ' MasterLabel is a plain string with IsNullable:=true, so Nothing produces an explicit
            ' nil element rather than leaving the element out.
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property SortOrder() As System.Nullable(Of Integer)
        Get
            Return Me.sortOrderField
        End Get
        Set
            ' Accepts any Integer, negatives included; no range is enforced, and ordering by this
            ' value happens outside this class.
            Me.sortOrderField = value
            Me.RaisePropertyChanged("SortOrder")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortOrderSpecified() As Boolean
        Get
            Return Me.sortOrderFieldSpecified
        End Get
        Set
            ' Setting this True with SortOrder still Nothing writes <SortOrder xsi:nil="true"/>.
            Me.sortOrderFieldSpecified = value
            Me.RaisePropertyChanged("SortOrderSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
            ' Last member of LeadStatus. Its notification uses the Specified name, as every flag
            ' setter in this file does.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class LeadShare
    Inherits sObject
    
    ''' <summary>
    ''' Paired with isDeletedFieldSpecified; unlike the other classes here, LeadShare starts its
    ''' element sequence with this Boolean at Order 0.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' LeadShare keeps last-modified data but has no created-by or created-date fields of its own.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds a nested Lead object, serialized as a child element, separate from leadIdField; the
    ''' two are not kept in step.
    ''' </summary>
    Private leadField As Lead
    
    ''' <summary>
    ''' Access level is stored as free text; the setter accepts any value without checking it
    ''' against allowed levels.
    ''' </summary>
    Private leadAccessLevelField As String
    
    Private leadIdField As String
    
    ''' <summary>
    ''' A plain string, serialized as given at Order 7, or as an xsi:nil element when Nothing.
    ''' </summary>
    Private rowCauseField As String
    
    ''' <summary>
    ''' One string field that can hold either a user or a group identifier; nothing here tells the
    ''' two apart.
    ''' </summary>
    Private userOrGroupIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            ' Notifies under IsDeleted after the Nullable(Of Boolean) is stored, matching the
            ' other setters in this file.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Lead() As Lead
        Get
            Return Me.leadField
        End Get
        Set
            Me.leadField = value
            ' The property and its type share the name Lead; inside the class, Lead as a type
            ' still resolves to the Lead class.
            Me.RaisePropertyChanged("Lead")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LeadAccessLevel() As String
        Get
            Return Me.leadAccessLevelField
        End Get
        Set
            Me.leadAccessLevelField = value
            Me.RaisePropertyChanged("LeadAccessLevel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LeadId() As String
        Get
            Return Me.leadIdField
        End Get
        Set
            Me.leadIdField = value
            ' LeadId is set independently of Lead, so assigning a new Lead object does not update
            ' this id or raise its notification.
            Me.RaisePropertyChanged("LeadId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property RowCause() As String
        Get
            Return Me.rowCauseField
        End Get
        Set
            Me.rowCauseField = value
            Me.RaisePropertyChanged("RowCause")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property UserOrGroupId() As String
        Get
            Return Me.userOrGroupIdField
        End Get
        Set
            ' Last setter of LeadShare. Like every setter shown, it stores the value, then
            ' notifies, with no validation or old-value check.
            Me.userOrGroupIdField = value
            Me.RaisePropertyChanged("UserOrGroupId")
        End Set
    End Property
End Class
