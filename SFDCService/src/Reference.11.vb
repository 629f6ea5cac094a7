
''' <summary>
''' Four record shapes are defined here, and each is a plain data holder that XmlSerializer maps to
''' and from SOAP elements in the enterprise sobject XML namespace. Each class derives from sObject
''' and adds only private fields behind pass-through properties, so nothing here computes, validates
''' or links values. Every value-typed member (dates, booleans, doubles) has an XmlIgnore'd
''' Specified flag. XmlSerializer writes that member only when its flag is True, and raises the flag
''' when the element is read, so callers must set both the value and the flag. Reference-typed
''' members have no flag and are marked IsNullable, so Nothing is written as a nil element. Related
''' records appear as an id string beside a typed object, and the two are stored and written
''' independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class LoginHistory
    Inherits sObject
    
    ''' <summary>
    ''' String backing fields keep whatever text the reply carried, with no format or length checks.
    ''' Nothing means the element was absent or nil. SerializableAttribute also lets runtime
    ''' formatters copy these private fields, flags included, apart from the XML rules.
    ''' </summary>
    Private apiTypeField As String
    
    Private apiVersionField As String
    
    Private applicationField As String
    
    Private browserField As String
    
    Private clientVersionField As String
    
    ''' <summary>
    ''' The Nullable's HasValue and the separate flag below are two independent states, and no code
    ''' here keeps them in step.
    ''' </summary>
    Private loginTimeField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False, so a newly built instance sends no login time even after LoginTime is
    ''' assigned, until this flag is also set True.
    ''' </summary>
    Private loginTimeFieldSpecified As Boolean
    
    Private loginTypeField As String
    
    Private loginUrlField As String
    
    Private platformField As String
    
    Private sourceIpField As String
    
    Private statusField As String
    
    Private userIdField As String
    
    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write a Nothing string as an element carrying
    ''' xsi:nil="true" instead of leaving it out. The receiver therefore sees an explicit null for
    ''' this and for every other string member here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ApiType() As String
        Get
            Return Me.apiTypeField
        End Get
        Set
            Me.apiTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ApiVersion() As String
        Get
            Return Me.apiVersionField
        End Get
        Set
            Me.apiVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Application() As String
        Get
            Return Me.applicationField
        End Get
        Set
            Me.applicationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Browser() As String
        Get
            Return Me.browserField
        End Get
        Set
            Me.browserField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ClientVersion() As String
        Get
            Return Me.clientVersionField
        End Get
        Set
            Me.clientVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an xs:dateTime. The Date's Kind decides which zone suffix appears, so a local
    ''' value and a UTC value with the same clock reading are sent differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LoginTime() As System.Nullable(Of Date)
        Get
            Return Me.loginTimeField
        End Get
        Set
            Me.loginTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer ties this flag to LoginTime through the name pattern member-plus-Specified,
    ''' and XmlIgnore keeps the flag itself off the wire. If LoginTime is set and the flag is False,
    ''' no element is written. If the flag is True and LoginTime is Nothing, a nil element is
    ''' written. If both are set, the value is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LoginTimeSpecified() As Boolean
        Get
            Return Me.loginTimeFieldSpecified
        End Get
        Set
            Me.loginTimeFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LoginType() As String
        Get
            Return Me.loginTypeField
        End Get
        Set
            Me.loginTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LoginUrl() As String
        Get
            Return Me.loginUrlField
        End Get
        Set
            Me.loginUrlField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Platform() As String
        Get
            Return Me.platformField
        End Get
        Set
            Me.platformField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SourceIp() As String
        Get
            Return Me.sourceIpField
        End Get
        Set
            Me.sourceIpField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is only an id string; unlike LoginIp, this class has no typed user object beside it, so
    ''' no nested user data can arrive here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Login IP record with three flagged value members and one id-plus-object pair. After a read, a
''' flag left False shows that the reply had no element for that member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class LoginIp
    Inherits sObject
    
    Private challengeMethodField As String
    
    ''' <summary>
    ''' Each Nullable date here is paired with its own Specified field, and the two fields of a pair
    ''' change only through their own setters.
    ''' </summary>
    Private challengeSentDateField As System.Nullable(Of Date)
    
    Private challengeSentDateFieldSpecified As Boolean
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Three outcomes on the wire. The element is left out while the flag is False; with the flag
    ''' True, a nil element is written when this is Nothing, and otherwise true or false.
    ''' </summary>
    Private isAuthenticatedField As System.Nullable(Of Boolean)
    
    Private isAuthenticatedFieldSpecified As Boolean
    
    Private sourceIpField As String
    
    ''' <summary>
    ''' The typed related record is stored apart from usersIdField. Assigning one never fills in or
    ''' clears the other, and both are written when set, so they can disagree.
    ''' </summary>
    Private usersField As User
    
    Private usersIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ChallengeMethod() As String
        Get
            Return Me.challengeMethodField
        End Get
        Set
            Me.challengeMethodField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ChallengeSentDate() As System.Nullable(Of Date)
        Get
            Return Me.challengeSentDateField
        End Get
        Set
            Me.challengeSentDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ChallengeSentDateSpecified() As Boolean
        Get
            Return Me.challengeSentDateFieldSpecified
        End Get
        Set
            Me.challengeSentDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When the reply had no element for this member, the Nullable stays empty and reading .Value
    ''' throws InvalidOperationException. Test HasValue or IsAuthenticatedSpecified before using the
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsAuthenticated() As System.Nullable(Of Boolean)
        Get
            Return Me.isAuthenticatedField
        End Get
        Set
            Me.isAuthenticatedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Raise this flag when sending IsAuthenticated; leaving it False silently drops the value,
    ''' even when IsAuthenticated is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsAuthenticatedSpecified() As Boolean
        Get
            Return Me.isAuthenticatedFieldSpecified
        End Get
        Set
            Me.isAuthenticatedFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SourceIp() As String
        Get
            Return Me.sourceIpField
        End Get
        Set
            Me.sourceIpField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The nested element holds the User type's own serialized form. A Nothing value is still
    ''' written as a nil element, not skipped, because no Specified flag exists for reference
    ''' members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Users() As User
        Get
            Return Me.usersField
        End Get
        Set
            Me.usersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only an id string. Setting it does not load or check the Users object, and clearing Users
    ''' leaves this value in place.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UsersId() As String
        Get
            Return Me.usersIdField
        End Get
        Set
            Me.usersIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Lot record holding system audit members, several QueryResult members, a PJNo__c/PJNo__r
''' id-and-object pair, and a block of Double counts that each have a _hidden__c twin. Every count
''' and date has its own Specified flag, so sending only some counts means raising only their flags
''' and leaving the rest False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Lot__c
    Inherits sObject
    
    ''' <summary>
    ''' QueryResult-typed members have no Specified flag. They are written whenever set, and as a
    ''' nil element when Nothing.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Creator is held both as a User object and, below, as an id string. No code here derives one
    ''' from the other.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' A Nullable Boolean with its own flag. After a read, an empty value can mean either that the
    ''' element was missing or that it was nil; the flag tells the two apart.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    ''' <summary>
    ''' The PJ members are three unrelated slots: a name string, an id string and a typed
    ''' kittinganken__c object. Nothing here checks that they describe the same record.
    ''' </summary>
    Private pJName__cField As String
    
    Private pJNo__cField As String
    
    Private pJNo__rField As kittinganken__c
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' Audit timestamp with its own flag, following the same send and read rules as the other
    ''' dates.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    Private iPadkitingmanagement__rField As QueryResult
    
    ''' <summary>
    ''' Counts are Double, so whole numbers travel without a decimal point: 3 is written as "3" and
    ''' 2.5 as "2.5". Nothing here rounds or rejects fractional or negative values.
    ''' </summary>
    Private jyuryoudaisu__cField As System.Nullable(Of Double)
    
    Private jyuryoudaisu__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each _hidden__c member is a separate Double with a separate flag. No code here copies or
    ''' compares it with the matching unhidden member, so the two can differ on the wire.
    ''' </summary>
    Private jyuryoudaisu_hidden__cField As System.Nullable(Of Double)
    
    Private jyuryoudaisu_hidden__cFieldSpecified As Boolean
    
    Private kakunindaisu__cField As System.Nullable(Of Double)
    
    Private kakunindaisu__cFieldSpecified As Boolean
    
    Private kakunindaisu_hidden__cField As System.Nullable(Of Double)
    
    Private kakunindaisu_hidden__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held as a Double although it is used as a number. A value such as 12 is written as "12", and
    ''' a value read back as 12.0 compares equal to 12.
    ''' </summary>
    Private lotNo__cField As System.Nullable(Of Double)
    
    Private lotNo__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' This is the only string among the custom lot members. It is written as nil when Nothing,
    ''' because strings have no Specified flag.
    ''' </summary>
    Private lot_ExternalID__cField As String
    
    Private nouhinDaisuJisseki__cField As System.Nullable(Of Double)
    
    Private nouhinDaisuJisseki__cFieldSpecified As Boolean
    
    Private nouhinDaisuJisseki_hidden__cField As System.Nullable(Of Double)
    
    Private nouhinDaisuJisseki_hidden__cFieldSpecified As Boolean
    
    Private nouhinDaisuYotei__cField As System.Nullable(Of Double)
    
    Private nouhinDaisuYotei__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' This is the only Date field here sent as a calendar date rather than a full timestamp; the
    ''' rule lives on the property's attribute.
    ''' </summary>
    Private nouhinYoteibi__cField As System.Nullable(Of Date)
    
    Private nouhinYoteibi__cFieldSpecified As Boolean
    
    Private sagyotyudaisu__cField As System.Nullable(Of Double)
    
    Private sagyotyudaisu__cFieldSpecified As Boolean
    
    Private sagyotyudaisu_hidden__cField As System.Nullable(Of Double)
    
    Private sagyotyudaisu_hidden__cFieldSpecified As Boolean
    
    Private setteidaisu__cField As System.Nullable(Of Double)
    
    Private setteidaisu__cFieldSpecified As Boolean
    
    Private setteidaisu_hidden__cField As System.Nullable(Of Double)
    
    Private setteidaisu_hidden__cFieldSpecified As Boolean
    
    Private siwakedaisu__cField As System.Nullable(Of Double)
    
    Private siwakedaisu__cFieldSpecified As Boolean
    
    Private siwakedaisu_hidden__cField As System.Nullable(Of Double)
    
    Private siwakedaisu_hidden__cFieldSpecified As Boolean
    
    Private syukkadaisu__cField As System.Nullable(Of Double)
    
    Private syukkadaisu__cFieldSpecified As Boolean
    
    Private syukkadaisu_hidden__cField As System.Nullable(Of Double)
    
    Private syukkadaisu_hidden__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Properties use their own names as element names, because no ElementName is given. Renaming a
    ''' property changes the XML it reads and writes, and a reply element would then no longer match
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other QueryResult members, this is written whenever it is non-Nothing, with no flag
    ''' to suppress it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Before using Value after a read, check HasValue or IsDeletedSpecified; an absent element
    ''' leaves this Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xs:dateTime. Its flag below must be True for the value to leave the process.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set
            Me.lastReferencedDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set
            Me.lastViewedDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PJName__c() As String
        Get
            Return Me.pJName__cField
        End Get
        Set
            Me.pJName__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PJNo__c() As String
        Get
            Return Me.pJNo__cField
        End Get
        Set
            Me.pJNo__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a full nested kittinganken__c element, not as a reference. Setting it leaves
    ''' PJNo__c untouched, so callers that change one must set the other themselves.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PJNo__r() As kittinganken__c
        Get
            Return Me.pJNo__rField
        End Get
        Set
            Me.pJNo__rField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The lower-case first letter is kept as is because it is the element name on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property iPadkitingmanagement__r() As QueryResult
        Get
            Return Me.iPadkitingmanagement__rField
        End Get
        Set
            Me.iPadkitingmanagement__rField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read this together with jyuryoudaisu__cSpecified. A reply without the element leaves both
    ''' the value Nothing and the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jyuryoudaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.jyuryoudaisu__cField
        End Get
        Set
            Me.jyuryoudaisu__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property jyuryoudaisu__cSpecified() As Boolean
        Get
            Return Me.jyuryoudaisu__cFieldSpecified
        End Get
        Set
            Me.jyuryoudaisu__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jyuryoudaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.jyuryoudaisu_hidden__cField
        End Get
        Set
            Me.jyuryoudaisu_hidden__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property jyuryoudaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.jyuryoudaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.jyuryoudaisu_hidden__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property kakunindaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.kakunindaisu__cField
        End Get
        Set
            Me.kakunindaisu__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kakunindaisu__cSpecified() As Boolean
        Get
            Return Me.kakunindaisu__cFieldSpecified
        End Get
        Set
            Me.kakunindaisu__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property kakunindaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.kakunindaisu_hidden__cField
        End Get
        Set
            Me.kakunindaisu_hidden__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kakunindaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.kakunindaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.kakunindaisu_hidden__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property lotNo__c() As System.Nullable(Of Double)
        Get
            Return Me.lotNo__cField
        End Get
        Set
            Me.lotNo__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lotNo__cSpecified() As Boolean
        Get
            Return Me.lotNo__cFieldSpecified
        End Get
        Set
            Me.lotNo__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property lot_ExternalID__c() As String
        Get
            Return Me.lot_ExternalID__cField
        End Get
        Set
            Me.lot_ExternalID__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Separate member with its own flag from nouhinDaisuYotei__c. No code here computes one from
    ''' the other or checks one against the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property nouhinDaisuJisseki__c() As System.Nullable(Of Double)
        Get
            Return Me.nouhinDaisuJisseki__cField
        End Get
        Set
            Me.nouhinDaisuJisseki__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nouhinDaisuJisseki__cSpecified() As Boolean
        Get
            Return Me.nouhinDaisuJisseki__cFieldSpecified
        End Get
        Set
            Me.nouhinDaisuJisseki__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property nouhinDaisuJisseki_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.nouhinDaisuJisseki_hidden__cField
        End Get
        Set
            Me.nouhinDaisuJisseki_hidden__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nouhinDaisuJisseki_hidden__cSpecified() As Boolean
        Get
            Return Me.nouhinDaisuJisseki_hidden__cFieldSpecified
        End Get
        Set
            Me.nouhinDaisuJisseki_hidden__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property nouhinDaisuYotei__c() As System.Nullable(Of Double)
        Get
            Return Me.nouhinDaisuYotei__cField
        End Get
        Set
            Me.nouhinDaisuYotei__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nouhinDaisuYotei__cSpecified() As Boolean
        Get
            Return Me.nouhinDaisuYotei__cFieldSpecified
        End Get
        Set
            Me.nouhinDaisuYotei__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes an xs:date, so only the calendar part of the Date is sent and any
    ''' time of day is dropped. On read, the value comes back at midnight. The other Date members
    ''' travel as full xs:dateTime.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property nouhinYoteibi__c() As System.Nullable(Of Date)
        Get
            Return Me.nouhinYoteibi__cField
        End Get
        Set
            Me.nouhinYoteibi__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with every flag here, this must be True or nouhinYoteibi__c is omitted, whatever value it
    ''' holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nouhinYoteibi__cSpecified() As Boolean
        Get
            Return Me.nouhinYoteibi__cFieldSpecified
        End Get
        Set
            Me.nouhinYoteibi__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sagyotyudaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.sagyotyudaisu__cField
        End Get
        Set
            Me.sagyotyudaisu__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sagyotyudaisu__cSpecified() As Boolean
        Get
            Return Me.sagyotyudaisu__cFieldSpecified
        End Get
        Set
            Me.sagyotyudaisu__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sagyotyudaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.sagyotyudaisu_hidden__cField
        End Get
        Set
            Me.sagyotyudaisu_hidden__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sagyotyudaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.sagyotyudaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.sagyotyudaisu_hidden__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Double and flag rules as the other counts. To send zero, set 0 and raise the flag;
    ''' leaving the flag False sends nothing at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property setteidaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.setteidaisu__cField
        End Get
        Set
            Me.setteidaisu__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property setteidaisu__cSpecified() As Boolean
        Get
            Return Me.setteidaisu__cFieldSpecified
        End Get
        Set
            Me.setteidaisu__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property setteidaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.setteidaisu_hidden__cField
        End Get
        Set
            Me.setteidaisu_hidden__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property setteidaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.setteidaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.setteidaisu_hidden__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property siwakedaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.siwakedaisu__cField
        End Get
        Set
            Me.siwakedaisu__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property siwakedaisu__cSpecified() As Boolean
        Get
            Return Me.siwakedaisu__cFieldSpecified
        End Get
        Set
            Me.siwakedaisu__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property siwakedaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.siwakedaisu_hidden__cField
        End Get
        Set
            Me.siwakedaisu_hidden__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property siwakedaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.siwakedaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.siwakedaisu_hidden__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last count pair in the class. Each of these members follows the value-plus-flag rule on its
    ''' own, with no shared state between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property syukkadaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.syukkadaisu__cField
        End Get
        Set
            Me.syukkadaisu__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property syukkadaisu__cSpecified() As Boolean
        Get
            Return Me.syukkadaisu__cFieldSpecified
        End Get
        Set
            Me.syukkadaisu__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property syukkadaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.syukkadaisu_hidden__cField
        End Get
        Set
            Me.syukkadaisu_hidden__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property syukkadaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.syukkadaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.syukkadaisu_hidden__cFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Field-change record: which field changed, its old and new values as untyped Object, and the
''' owning lot held both as an id and as a typed Lot__c. Its creator member is typed Name, while
''' Lot__c's creator member is User, so code reading creators from both classes cannot treat them as
''' one type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Lot__History
    Inherits sObject
    
    ''' <summary>
    ''' Typed Name rather than User, so the nested creator element is read with Name's own members.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string with no checks against Lot__c's member names.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object, so XmlSerializer writes an xsi:type attribute that names the runtime type. It
    ''' can write only types it knows, such as strings, numbers, booleans and dates. On read, an
    ''' element without a recognized xsi:type comes back as an array of XmlNode rather than a
    ''' String.
    ''' </summary>
    Private newValueField As Object
    
    ''' <summary>
    ''' Same rules as newValueField. The old and new values may hold different runtime types, and
    ''' Nothing is written as a nil element.
    ''' </summary>
    Private oldValueField As Object
    
    ''' <summary>
    ''' Stored apart from parentIdField; nothing here fills one from the other.
    ''' </summary>
    Private parentField As Lot__c
    
    Private parentIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set
            Me.newValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Parent object is serialized in full inside this element, not as a reference.
    ''' XmlSerializer keeps no object identity, so two history entries with the same parent read
    ''' back as two separate Lot__c copies.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As Lot__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only the id string. It can be sent without Parent, and changing it does not reload or clear
    ''' the Parent object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property
End Class
