' Maps two record types, kittinganken__c and Customer__c, to and from SOAP XML in the
' urn:sobject.enterprise.soap.sforce.com namespace through XmlSerializer; neither class holds any
' logic beyond storing what it is given. Each public property reads and writes one private backing
' field. Reference-typed and string values go out as elements, and a Nothing value is written as
' an xsi:nil element. Nullable dates, Booleans and Doubles also depend on a matching ...Specified
' flag: they reach the XML only when that flag is True. The two classes refer to each other
' through the customerName__r property and the QueryResult-typed ankenkanriuj73__r collection.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' XmlType puts the class and all its elements in the sforce enterprise namespace, so XML from any
''' other namespace will not bind to these members. DebuggerStepThrough makes the debugger step over
''' every accessor here, so put breakpoints in the calling code. DesignerCategory "code" keeps the
''' IDE from opening the class in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class kittinganken__c
    Inherits sObject

    ''' <summary>
    ''' Fields typed QueryResult hold nested results for related collections. They stay Nothing
    ''' unless the XML being read contains the element or a caller assigns a value.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult

    Private attachmentsField As QueryResult

    Private combinedAttachmentsField As QueryResult

    ''' <summary>
    ''' The creator is held twice: as a nested User object here and as a plain string in
    ''' createdByIdField. The class never syncs the two, so either can be set without the other.
    ''' </summary>
    Private createdByField As User

    Private createdByIdField As String

    ''' <summary>
    ''' The Nullable date works only together with createdDateFieldSpecified below. A value stored
    ''' here with the flag False is never written out.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)

    ''' <summary>
    ''' XmlSerializer finds this flag by name through the CreatedDateSpecified property. It sets the
    ''' flag to True when it reads a CreatedDate element, and it checks the flag before writing one.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean

    Private feedSubscriptionsForEntityField As QueryResult

    Private historiesField As QueryResult

    ''' <summary>
    ''' Nullable(Of Boolean) gives three states (Nothing, False, True). Whether any of them is sent
    ''' still depends on isDeletedFieldSpecified.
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

    Private lotProgressManagement_abqz__rField As QueryResult

    ''' <summary>
    ''' Strings carry no Specified flag, so Nothing here is sent as an xsi:nil element rather than
    ''' left out.
    ''' </summary>
    Private nameField As String

    Private notesField As QueryResult

    Private notesAndAttachmentsField As QueryResult

    ''' <summary>
    ''' Owner uses the Name type, while CreatedBy and LastModifiedBy use User, so code that walks
    ''' these relations needs a separate branch for each type.
    ''' </summary>
    Private ownerField As Name

    Private ownerIdField As String

    Private pJ_ExternalID__cField As String

    Private pJ_Name__cField As String

    Private processInstancesField As QueryResult

    Private processStepsField As QueryResult

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private userRecordAccessField As UserRecordAccess

    ''' <summary>
    ''' customerName__cField holds a string and customerName__rField a nested Customer__c object.
    ''' The class does not link them, so each one must be set on its own.
    ''' </summary>
    Private customerName__cField As String

    Private customerName__rField As Customer__c

    ''' <summary>
    ''' The Double fields with a _hidden__c suffix each come with their own Specified flag. The
    ''' value is parsed as xs:double, so text such as "12" comes back as 12.0.
    ''' </summary>
    Private jyuryousosu_hidden__cField As System.Nullable(Of Double)

    Private jyuryousosu_hidden__cFieldSpecified As Boolean

    Private kakuninsosu_hidden__cField As System.Nullable(Of Double)

    Private kakuninsosu_hidden__cFieldSpecified As Boolean

    ''' <summary>
    ''' Held as a String, unlike the Double count fields around it. It has no Specified flag and no
    ''' numeric parsing, so the XML text is kept exactly as received.
    ''' </summary>
    Private modelDaisu__cField As String

    ''' <summary>
    ''' nouhinSosuJisseki__cField and nouhinSosuYotei__cField below follow the same value-plus-flag
    ''' rule as the other Nullable Double fields.
    ''' </summary>
    Private nouhinSosuJisseki__cField As System.Nullable(Of Double)

    Private nouhinSosuJisseki__cFieldSpecified As Boolean

    Private nouhinSosuYotei__cField As System.Nullable(Of Double)

    Private nouhinSosuYotei__cFieldSpecified As Boolean

    Private sagyotyusosu_hidden__cField As System.Nullable(Of Double)

    Private sagyotyusosu_hidden__cFieldSpecified As Boolean

    Private setteisosu_hidden__cField As System.Nullable(Of Double)

    Private setteisosu_hidden__cFieldSpecified As Boolean

    Private siwakesosu_hidden__cField As System.Nullable(Of Double)

    Private siwakesosu_hidden__cFieldSpecified As Boolean

    Private syukkasosu_hidden__cField As System.Nullable(Of Double)

    Private syukkasosu_hidden__cFieldSpecified As Boolean

    ''' <summary>
    ''' Free-text field with no Specified flag. Nothing becomes a nil element on output.
    ''' </summary>
    Private tokkijikou__cField As String

    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write &lt;AttachedContentDocuments xsi:nil="true"/&gt;
    ''' when the value is Nothing instead of leaving the element out, so the receiver sees an
    ''' explicit nil.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set(ByVal value As QueryResult)
            Me.attachedContentDocumentsField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set(ByVal value As QueryResult)
            Me.attachmentsField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set(ByVal value As QueryResult)
            Me.combinedAttachmentsField = value
        End Set
    End Property

    ''' <summary>
    ''' A User-typed relation. XmlSerializer builds the whole nested User object from the child
    ''' element when it reads the XML.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(ByVal value As User)
            Me.createdByField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(ByVal value As String)
            Me.createdByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' For example, assigning a date here while CreatedDateSpecified stays False sends no
    ''' CreatedDate element. Setting the flag to True sends the value. Setting the flag to True
    ''' while the value is Nothing sends a nil element.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. The serializer still uses it to decide
    ''' whether CreatedDate is written, because the name matches the Specified convention.
    ''' </summary>
    <XmlIgnore()> _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set(ByVal value As QueryResult)
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set(ByVal value As QueryResult)
            Me.historiesField = value
        End Set
    End Property

    ''' <summary>
    ''' On output, both the value and IsDeletedSpecified must be set. On input, XmlSerializer sets
    ''' IsDeletedSpecified to True when it reads the element, which lets callers tell an absent
    ''' element from one that was present.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(ByVal value As User)
            Me.lastModifiedByField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(ByVal value As String)
            Me.lastModifiedByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Same rule as CreatedDate: LastModifiedDateSpecified must be True before this value is
    ''' written.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.lastReferencedDateField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastReferencedDateFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.lastViewedDateField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastViewedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A nested result of the same QueryResult type as the other collections. Only its name sets it
    ''' apart; nothing in this class fills it.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property LotProgressManagement_abqz__r() As QueryResult
        Get
            Return Me.lotProgressManagement_abqz__rField
        End Get
        Set(ByVal value As QueryResult)
            Me.lotProgressManagement_abqz__rField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string with no Specified flag. Only a Nothing value changes how it is written, and
    ''' then it becomes a nil element.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set(ByVal value As QueryResult)
            Me.notesField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set(ByVal value As QueryResult)
            Me.notesAndAttachmentsField = value
        End Set
    End Property

    ''' <summary>
    ''' The property type Name is a separate class, unrelated to the string property Name above. It
    ''' is chosen in a type position, so the two do not clash.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set(ByVal value As Name)
            Me.ownerField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set(ByVal value As String)
            Me.ownerIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string with no Specified flag. Whatever text is assigned is written unchanged, and
    ''' Nothing becomes a nil element.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property PJ_ExternalID__c() As String
        Get
            Return Me.pJ_ExternalID__cField
        End Get
        Set(ByVal value As String)
            Me.pJ_ExternalID__cField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property PJ_Name__c() As String
        Get
            Return Me.pJ_Name__cField
        End Get
        Set(ByVal value As String)
            Me.pJ_Name__cField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set(ByVal value As QueryResult)
            Me.processInstancesField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set(ByVal value As QueryResult)
            Me.processStepsField = value
        End Set
    End Property

    ''' <summary>
    ''' Date value that only reaches the XML when SystemModstampSpecified is True.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property shares its name with its type, UserRecordAccess. Inside this class an
    ''' unqualified UserRecordAccess in an expression means the property.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set(ByVal value As UserRecordAccess)
            Me.userRecordAccessField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property customerName__c() As String
        Get
            Return Me.customerName__cField
        End Get
        Set(ByVal value As String)
            Me.customerName__cField = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a Customer__c here does not update customerName__c, and the reverse is also true.
    ''' Callers that need both must set both.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property customerName__r() As Customer__c
        Get
            Return Me.customerName__rField
        End Get
        Set(ByVal value As Customer__c)
            Me.customerName__rField = value
        End Set
    End Property

    ''' <summary>
    ''' For example, to send 5 you assign 5 and also set jyuryousosu_hidden__cSpecified to True.
    ''' With the flag left False, the 5 stays in memory and is never sent.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property jyuryousosu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.jyuryousosu_hidden__cField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.jyuryousosu_hidden__cField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore hides the flag from the XML. The serializer reads it by name to decide whether
    ''' jyuryousosu_hidden__c is emitted.
    ''' </summary>
    <XmlIgnore()> _
    Public Property jyuryousosu_hidden__cSpecified() As Boolean
        Get
            Return Me.jyuryousosu_hidden__cFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.jyuryousosu_hidden__cFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same value-plus-flag pairing as jyuryousosu_hidden__c. kakuninsosu_hidden__cSpecified
    ''' controls output.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property kakuninsosu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.kakuninsosu_hidden__cField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.kakuninsosu_hidden__cField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property kakuninsosu_hidden__cSpecified() As Boolean
        Get
            Return Me.kakuninsosu_hidden__cFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.kakuninsosu_hidden__cFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because the type is String, a value such as "3" is sent as text. Callers that need a number
    ''' must parse it themselves.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property modelDaisu__c() As String
        Get
            Return Me.modelDaisu__cField
        End Get
        Set(ByVal value As String)
            Me.modelDaisu__cField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property nouhinSosuJisseki__c() As System.Nullable(Of Double)
        Get
            Return Me.nouhinSosuJisseki__cField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.nouhinSosuJisseki__cField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property nouhinSosuJisseki__cSpecified() As Boolean
        Get
            Return Me.nouhinSosuJisseki__cFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nouhinSosuJisseki__cFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For example, nouhinSosuYotei__c = 120 with nouhinSosuYotei__cSpecified = True produces an
    ''' element holding 120. The same value with the flag False produces no element.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property nouhinSosuYotei__c() As System.Nullable(Of Double)
        Get
            Return Me.nouhinSosuYotei__cField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.nouhinSosuYotei__cField = value
        End Set
    End Property

    ''' <summary>
    ''' When reading, XmlSerializer sets this flag to True once it meets the nouhinSosuYotei__c
    ''' element. When writing, it checks the flag first.
    ''' </summary>
    <XmlIgnore()> _
    Public Property nouhinSosuYotei__cSpecified() As Boolean
        Get
            Return Me.nouhinSosuYotei__cFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nouhinSosuYotei__cFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same value-plus-flag rule as the other Nullable Double properties.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property sagyotyusosu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.sagyotyusosu_hidden__cField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.sagyotyusosu_hidden__cField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property sagyotyusosu_hidden__cSpecified() As Boolean
        Get
            Return Me.sagyotyusosu_hidden__cFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.sagyotyusosu_hidden__cFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property setteisosu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.setteisosu_hidden__cField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.setteisosu_hidden__cField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property setteisosu_hidden__cSpecified() As Boolean
        Get
            Return Me.setteisosu_hidden__cFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.setteisosu_hidden__cFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property siwakesosu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.siwakesosu_hidden__cField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.siwakesosu_hidden__cField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property siwakesosu_hidden__cSpecified() As Boolean
        Get
            Return Me.siwakesosu_hidden__cFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.siwakesosu_hidden__cFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the hidden Double counts. A caller that sends it but forgets
    ''' syukkasosu_hidden__cSpecified sends nothing for this field.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property syukkasosu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.syukkasosu_hidden__cField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.syukkasosu_hidden__cField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property syukkasosu_hidden__cSpecified() As Boolean
        Get
            Return Me.syukkasosu_hidden__cFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.syukkasosu_hidden__cFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Free-text property with no Specified flag. Nothing becomes a nil element, and an empty
    ''' string is sent as an empty element.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property tokkijikou__c() As String
        Get
            Return Me.tokkijikou__cField
        End Get
        Set(ByVal value As String)
            Me.tokkijikou__cField = value
        End Set
    End Property
End Class

''' <summary>
''' Uses the same serializer attributes and the same value-plus-flag rules as kittinganken__c.
''' Compared with that class it lacks Histories and LotProgressManagement_abqz__r, and it adds
''' ankenkanriuj73__r plus two string fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Customer__c
    Inherits sObject

    ''' <summary>
    ''' QueryResult fields here also remain Nothing until XML or a caller fills them.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult

    Private attachmentsField As QueryResult

    Private combinedAttachmentsField As QueryResult

    Private createdByField As User

    Private createdByIdField As String

    ''' <summary>
    ''' Paired with createdDateFieldSpecified. Both must be set for the date to be written.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private feedSubscriptionsForEntityField As QueryResult

    ''' <summary>
    ''' Three-state Boolean (Nothing, False, True), gated by isDeletedFieldSpecified.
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

    Private ownerField As Name

    Private ownerIdField As String

    Private processInstancesField As QueryResult

    Private processStepsField As QueryResult

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private userRecordAccessField As UserRecordAccess

    ''' <summary>
    ''' Holds a QueryResult. This is the only collection in this class that is not among the fields
    ''' it shares with kittinganken__c.
    ''' </summary>
    Private ankenkanriuj73__rField As QueryResult

    ''' <summary>
    ''' eigyoTntName__cField and eigyoTnt_phoneNumber__cField are plain strings with no Specified
    ''' flags.
    ''' </summary>
    Private eigyoTntName__cField As String

    Private eigyoTnt_phoneNumber__cField As String

    ''' <summary>
    ''' With IsNullable:=true, Nothing is written as an xsi:nil element instead of being dropped.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set(ByVal value As QueryResult)
            Me.attachedContentDocumentsField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set(ByVal value As QueryResult)
            Me.attachmentsField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set(ByVal value As QueryResult)
            Me.combinedAttachmentsField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(ByVal value As User)
            Me.createdByField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(ByVal value As String)
            Me.createdByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' For example, set CreatedDate and CreatedDateSpecified = True to send it. Leave the flag
    ''' False and the element is omitted even though a date is stored.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML. The serializer reads it only to decide whether
    ''' CreatedDate appears.
    ''' </summary>
    <XmlIgnore()> _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set(ByVal value As QueryResult)
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable Boolean whose output depends on IsDeletedSpecified, just as in kittinganken__c.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(ByVal value As User)
            Me.lastModifiedByField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(ByVal value As String)
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Date that only reaches the XML when LastReferencedDateSpecified is True.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.lastReferencedDateField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastReferencedDateFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.lastViewedDateField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastViewedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' String property with no flag. Nothing becomes a nil element.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set(ByVal value As QueryResult)
            Me.notesField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set(ByVal value As QueryResult)
            Me.notesAndAttachmentsField = value
        End Set
    End Property

    ''' <summary>
    ''' The Owner relation uses the Name type here as well, so the same handling works for both
    ''' record classes.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set(ByVal value As Name)
            Me.ownerField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set(ByVal value As String)
            Me.ownerIdField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set(ByVal value As QueryResult)
            Me.processInstancesField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set(ByVal value As QueryResult)
            Me.processStepsField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other dates, SystemModstamp needs SystemModstampSpecified set to True before it is
    ''' written.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set(ByVal value As UserRecordAccess)
            Me.userRecordAccessField = value
        End Set
    End Property

    ''' <summary>
    ''' The nested QueryResult is what links this class back to a collection. Reading it gives
    ''' whatever the XML held, or Nothing if the element was absent.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property ankenkanriuj73__r() As QueryResult
        Get
            Return Me.ankenkanriuj73__rField
        End Get
        Set(ByVal value As QueryResult)
            Me.ankenkanriuj73__rField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string. The text is stored exactly as deserialized.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property eigyoTntName__c() As String
        Get
            Return Me.eigyoTntName__cField
        End Get
        Set(ByVal value As String)
            Me.eigyoTntName__cField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as a String, so any formatting such as hyphens or a leading zero survives both reading
    ''' and writing.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property eigyoTnt_phoneNumber__c() As String
        Get
            Return Me.eigyoTnt_phoneNumber__cField
        End Get
        Set(ByVal value As String)
            Me.eigyoTnt_phoneNumber__cField = value
        End Set
    End Property
End Class
