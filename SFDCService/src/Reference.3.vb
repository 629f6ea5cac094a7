' Maps records of the Salesforce SOAP API onto plain classes that XmlSerializer fills from
' responses and reads when it writes requests, all in the urn:sobject.enterprise.soap.sforce.com
' namespace. Two record classes, option_setting__c and option_history__c, carry audit stamps,
' child query results and custom fields. Three History classes each carry one field-change row
' with a typed Parent. Every property only reads or writes one private field, so whatever code
' assigns is exactly what the serializer sees. Each value-typed field pairs with a Specified flag
' that decides whether its element is written, and each lookup pairs an Id string with a related
' object that is filled only when a query reads through it.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' No ElementName is given, so each property name is also its XML element name, case included.
''' Renaming a property changes what is sent and stops the matching element from being read
''' back. XmlSerializer writes elements in declaration order, so keep that order in line with
''' the service's definition of this type. The XmlType namespace must match the one the service
''' uses, or responses will not map onto this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class option_setting__c
    Inherits sObject
    
    ''' <summary>
    ''' Serializable applies to these backing fields, Specified flags included, while
    ''' XmlSerializer works through the public properties below. A field without a property
    ''' never reaches the XML.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    ''' <summary>
    ''' Like every QueryResult field in these classes, nothing assigns it when the object is built.
    ''' On a new object Attachments therefore reads Nothing, not an empty result, until a response
    ''' or a caller fills it.
    ''' </summary>
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Holds the expanded creator record, kept apart from createdByIdField. A response can fill
    ''' either one alone, and neither setter touches the other.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable rather than a plain Date, whose default would be the minimum date value. Nothing
    ''' here means no date was read or set.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' False by default, so a new object writes no CreatedDate element even when createdDateField
    ''' holds a value.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' The Nullable holds the value and isDeletedFieldSpecified below decides whether it is
    ''' written; the two are set on their own.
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
    
    ''' <summary>
    ''' A String needs no Specified partner, because Nothing versus a value already carries the
    ''' choice that the flags carry for dates and Booleans.
    ''' </summary>
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' Full dateTime audit stamp, paired with systemModstampFieldSpecified in the same way as the
    ''' other dates.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' Id half of the bposvc lookup. When a query reads through the relationship, the related
    ''' tanka__c object lands in bposvc__rField instead.
    ''' </summary>
    Private bposvc__cField As String
    
    Private bposvc__rField As tanka__c
    
    ''' <summary>
    ''' Id of the BPO_Price__c record for bposvc_c__c; its object form sits in bposvc_c__rField.
    ''' </summary>
    Private bposvc_c__cField As String
    
    Private bposvc_c__rField As BPO_Price__c
    
    Private bposvc_label__cField As String
    
    ''' <summary>
    ''' Id for the second tanka__c lookup, whose related object is kept in bposvc_new__rField.
    ''' </summary>
    Private bposvc_new__cField As String
    
    Private bposvc_new__rField As tanka__c
    
    ''' <summary>
    ''' Id for the second BPO_Price__c lookup, paired with bposvc_new_c__rField.
    ''' </summary>
    Private bposvc_new_c__cField As String
    
    Private bposvc_new_c__rField As BPO_Price__c
    
    ''' <summary>
    ''' Holds a full Date in memory although only the day is serialized, so two values that differ
    ''' only by time of day are sent the same.
    ''' </summary>
    Private change_date__cField As System.Nullable(Of Date)
    
    Private change_date__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Date-only in XML like change_date__cField, and paired with end_date__cFieldSpecified.
    ''' </summary>
    Private end_date__cField As System.Nullable(Of Date)
    
    Private end_date__cFieldSpecified As Boolean
    
    Private isDelete__cField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Separate from isDeletedFieldSpecified. Each Nullable Boolean here has its own flag, and
    ''' neither flag follows the other.
    ''' </summary>
    Private isDelete__cFieldSpecified As Boolean
    
    Private kokyaku__cField As String
    
    ''' <summary>
    ''' Related kokyaku__c object. The same type is the Parent of kokyaku__History rows.
    ''' </summary>
    Private kokyaku__rField As kokyaku__c
    
    Private start_date__cField As System.Nullable(Of Date)
    
    Private start_date__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Child relationship rows. Left Nothing unless the query asked for this relationship in a
    ''' subquery; the same applies to every QueryResult property in these classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the stored value. An object read from a response that lacks this element
            ' leaves it Nothing.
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
    
    ''' <summary>
    ''' The element name must match CombinedAttachments exactly. XmlSerializer skips an element it
    ''' cannot match instead of failing, so a mismatch shows up only as a Nothing property.
    ''' </summary>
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
            ' Storing a User here does not change CreatedById; the two are written as separate
            ' elements.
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
    
    ''' <summary>
    ''' Full dateTime with time of day, unlike the custom date fields below.
    ''' CreatedDateSpecified reports whether the element appeared.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' A Nothing result does not by itself show whether the element will be sent;
            ' CreatedDateSpecified decides that.
            Return Me.createdDateField
        End Get
        Set
            ' Assigning a date leaves CreatedDateSpecified untouched, so a value set here is
            ' written only once the flag is also True.
            Me.createdDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to CreatedDate only
    ''' through the name CreatedDate followed by Specified, so renaming either side breaks the link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' Reports the flag only. True with a Nothing CreatedDate is possible, and the element
            ' then goes out as nil.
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
    ''' Field-change rows for this record, returned as a nested query result. Nothing unless the
    ''' query selected them.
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
    ''' Nullable, so Nothing is a third state beside True and False. It means the element was
    ''' absent or nil, not that the record is live.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            ' Check HasValue before Value: on Nothing, Value throws InvalidOperationException,
            ' while If(IsDeleted, False) turns Nothing into False.
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            ' Returns the flag even when IsDeleted is Nothing. After a read it is True when the
            ' response carried an IsDeleted element.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            ' Comparing two Nullable dates in Visual Basic yields Nothing when either side is
            ' Nothing, and an If then takes its False branch. Test HasValue on LastModifiedDate
            ' and CreatedDate before comparing them.
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A flag of its own, separate from CreatedDateSpecified, so sending both audit dates needs
    ''' both flags set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            ' Assigning True while LastModifiedDate is Nothing writes LastModifiedDate as a nil
            ' element.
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
    
    ''' <summary>
    ''' Default False. Reading a response that carries LastReferencedDate sets it True.
    ''' </summary>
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
            ' Example: with SystemModstamp set to a date and SystemModstampSpecified left False,
            ' the written XML has no SystemModstamp element at all.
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
            ' Returns the related access object as read. It is Nothing unless the response carried
            ' a UserRecordAccess element.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing string go out as an element marked xsi:nil instead of
    ''' being left out. The same holds for every reference-typed property in these classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bposvc__c() As String
        Get
            Return Me.bposvc__cField
        End Get
        Set
            ' Stores the Id as given. No format or length check is made, so any string is sent
            ' unchanged.
            Me.bposvc__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Filled only when a query selects fields through this relationship. bposvc__c holds the
    ''' related record's Id by itself. The two are separate backing fields, so setting one
    ''' leaves the other as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bposvc__r() As tanka__c
        Get
            Return Me.bposvc__rField
        End Get
        Set
            Me.bposvc__rField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Second lookup, to a BPO_Price__c record, kept apart from the tanka__c lookup in
    ''' bposvc__c. bposvc_new__c and bposvc_new_c__c repeat the same two lookups in fields of
    ''' their own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bposvc_c__c() As String
        Get
            ' Returns the Id string only. The BPO_Price__c record itself is in bposvc_c__r when it
            ' was queried.
            Return Me.bposvc_c__cField
        End Get
        Set
            Me.bposvc_c__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bposvc_c__r() As BPO_Price__c
        Get
            Return Me.bposvc_c__rField
        End Get
        Set
            Me.bposvc_c__rField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain text with no linked record. No code in this class keeps it in step with the
    ''' lookups around it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bposvc_label__c() As String
        Get
            Return Me.bposvc_label__cField
        End Get
        Set
            Me.bposvc_label__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bposvc_new__c() As String
        Get
            Return Me.bposvc_new__cField
        End Get
        Set
            ' Changing this does not touch bposvc__c, so bposvc__c and bposvc_new__c can name
            ' different records or the same one.
            Me.bposvc_new__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bposvc_new__r() As tanka__c
        Get
            Return Me.bposvc_new__rField
        End Get
        Set
            Me.bposvc_new__rField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bposvc_new_c__c() As String
        Get
            Return Me.bposvc_new_c__cField
        End Get
        Set
            Me.bposvc_new_c__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bposvc_new_c__r() As BPO_Price__c
        Get
            Return Me.bposvc_new_c__rField
        End Get
        Set
            Me.bposvc_new_c__rField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sent as xs:date, so only the calendar day goes on the wire and any time of day on the
    ''' value is dropped; a value holding 23:30 on some day is sent as that day alone.
    ''' CreatedDate and the other audit stamps have no DataType and travel as a full dateTime.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property change_date__c() As System.Nullable(Of Date)
        Get
            ' After a read, the time part is always 00:00 because xs:date carries no time. A value
            ' set at 23:30 and read back therefore equals only its own .Date.
            Return Me.change_date__cField
        End Get
        Set
            Me.change_date__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes change_date__c only while this is True, whatever the date holds.
    ''' Assigning the date alone therefore sends nothing, so set both together. Reading a
    ''' response sets this True when the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property change_date__cSpecified() As Boolean
        Get
            Return Me.change_date__cFieldSpecified
        End Get
        Set
            Me.change_date__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only, like change_date__c. Nothing here checks that end_date__c falls on or after
    ''' start_date__c; each date and its Specified flag are set on their own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property end_date__c() As System.Nullable(Of Date)
        Get
            Return Me.end_date__cField
        End Get
        Set
            ' Setting Nothing while end_date__cSpecified is True sends a nil element for
            ' end_date__c; with the flag False, nothing is sent.
            Me.end_date__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of start_date__cSpecified, so a period with both ends needs both flags True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property end_date__cSpecified() As Boolean
        Get
            Return Me.end_date__cFieldSpecified
        End Get
        Set
            Me.end_date__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Custom flag, separate from the standard IsDeleted above. Neither property reads or sets
    ''' the other, so the two can disagree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property isDelete__c() As System.Nullable(Of Boolean)
        Get
            Return Me.isDelete__cField
        End Get
        Set
            Me.isDelete__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property isDelete__cSpecified() As Boolean
        Get
            ' Reads the flag that controls isDelete__c. It is separate from IsDeletedSpecified.
            Return Me.isDelete__cFieldSpecified
        End Get
        Set
            Me.isDelete__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Id of the linked kokyaku__c record. kokyaku__r carries the record itself only when the
    ''' query reads through the relationship.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property kokyaku__c() As String
        Get
            Return Me.kokyaku__cField
        End Get
        Set
            Me.kokyaku__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property kokyaku__r() As kokyaku__c
        Get
            Return Me.kokyaku__rField
        End Get
        Set
            ' Assigning a kokyaku__c object leaves the kokyaku__c Id property as it was.
            Me.kokyaku__rField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only. start_date__cSpecified must also be True or the value is left out of the
    ''' request.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property start_date__c() As System.Nullable(Of Date)
        Get
            Return Me.start_date__cField
        End Get
        Set
            Me.start_date__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the message. The serializer reads it only to decide whether
    ''' start_date__c is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property start_date__cSpecified() As Boolean
        Get
            Return Me.start_date__cFieldSpecified
        End Get
        Set
            ' Setting False after a read drops start_date__c from any later request built from
            ' this object, even though the date stays in memory.
            Me.start_date__cFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One row per changed field of an option_setting__c record. mm_kamoku__History and
''' kokyaku__History share this layout and differ only in the Parent type.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class option_setting__History
    Inherits sObject
    
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backing field for NewValue; holds whatever runtime type the serializer produced, so no
    ''' cast is safe without a type test.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' Typed option_setting__c, so a nested Parent element is read into that class with all of its
    ''' properties and flags.
    ''' </summary>
    Private parentField As option_setting__c
    
    ''' <summary>
    ''' Id of the owning option_setting__c record. It is kept separately from parentField, so it can
    ''' hold a value while parentField is Nothing.
    ''' </summary>
    Private parentIdField As String
    
    ''' <summary>
    ''' Typed as Name, not User as on option_setting__c. Code written against the parent
    ''' record's CreatedBy cannot be reused here unchanged.
    ''' </summary>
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
            ' Sorting rows by CreatedDate puts successive changes of one Field in time order. Rows
            ' whose CreatedDate is Nothing need a rule of their own before such a sort.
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
    ''' API name of the field that changed, to be read together with OldValue and NewValue.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field() As String
        Get
            ' Returns the field name exactly as the response gave it. Nothing here checks it
            ' against the property names of option_setting__c.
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
    
    ''' <summary>
    ''' Typed As Object because the changed field can be of any type. XmlSerializer builds the
    ''' runtime type from the xsi:type the response carries. Without one, the value comes back
    ''' as an XmlNode array, so callers must test the type before casting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewValue() As Object
        Get
            ' Examples of what arrives: an element typed xsd:string becomes a String, xsd:double a
            ' Double, and xsd:boolean a Boolean. Test with TypeOf ... Is before casting.
            Return Me.newValueField
        End Get
        Set
            ' When writing, XmlSerializer adds xsi:type from the runtime type. A value of a type
            ' the serializer has not been told about, such as an arbitrary class, makes
            ' serialization throw InvalidOperationException.
            Me.newValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Object rule as NewValue. OldValue and NewValue need not hold the same runtime type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OldValue() As Object
        Get
            ' Nothing when the element was nil or absent. One row can have OldValue Nothing while
            ' NewValue is set.
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Filled only when the query selects fields through Parent. ParentId alone names the
    ''' record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As option_setting__c
        Get
            Return Me.parentField
        End Get
        Set
            ' Assigning Parent does not set ParentId; both are written as separate elements when
            ' set.
            Me.parentField = value
        End Set
    End Property
    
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

''' <summary>
''' Log entry for an option change, linked to its tanmatujyoho__c record.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class option_history__c
    Inherits sObject
    
    ''' <summary>
    ''' These relationship and audit fields match option_setting__c, except that this class has no
    ''' Histories, LastReferencedDate or LastViewedDate. Code shared between the two classes cannot
    ''' rely on those three.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' User here, as on option_setting__c, while the History classes use Name for CreatedBy.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Full dateTime with a CreatedDateSpecified partner, as on option_setting__c.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' Held as a full Date in memory, but only the day is written.
    ''' bat_change_fin_date__cFieldSpecified controls whether it is written at all.
    ''' </summary>
    Private bat_change_fin_date__cField As System.Nullable(Of Date)
    
    Private bat_change_fin_date__cFieldSpecified As Boolean
    
    Private bat_change_req_date__cField As System.Nullable(Of Date)
    
    Private bat_change_req_date__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain text with no lookup partner. No property of this class links the row to an
    ''' option_setting__c record.
    ''' </summary>
    Private option_name__cField As String
    
    Private option_use_date__cField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Paired with option_use_date__cField. It is False by default, so a new object sends no use
    ''' date.
    ''' </summary>
    Private option_use_date__cFieldSpecified As Boolean
    
    Private status__cField As String
    
    Private tanmatujyoho__cField As String
    
    ''' <summary>
    ''' Related tanmatujyoho__c object, independent of tanmatujyoho__cField; neither setter changes
    ''' the other.
    ''' </summary>
    Private tanmatujyoho__rField As tanmatujyoho__c
    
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
    ''' Date-only. bat_change_fin_date__cSpecified must also be True or the value is left out of
    ''' the request.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property bat_change_fin_date__c() As System.Nullable(Of Date)
        Get
            ' Worked example: with bat_change_req_date__c on the 1st and this date on the 4th,
            ' (bat_change_fin_date__c.Value - bat_change_req_date__c.Value).Days gives 3. Call
            ' Value only after HasValue is True on both.
            Return Me.bat_change_fin_date__cField
        End Get
        Set
            Me.bat_change_fin_date__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Separate from bat_change_req_date__cSpecified, so writing both dates needs both flags True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property bat_change_fin_date__cSpecified() As Boolean
        Get
            Return Me.bat_change_fin_date__cFieldSpecified
        End Get
        Set
            ' Setting this True while bat_change_fin_date__c is Nothing writes a nil element for
            ' the finish date.
            Me.bat_change_fin_date__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only, with the same Specified rule as the other date fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property bat_change_req_date__c() As System.Nullable(Of Date)
        Get
            ' Date-only, so after a read its time is 00:00. Comparing it with
            ' bat_change_fin_date__c therefore compares whole days.
            Return Me.bat_change_req_date__cField
        End Get
        Set
            Me.bat_change_req_date__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property bat_change_req_date__cSpecified() As Boolean
        Get
            Return Me.bat_change_req_date__cFieldSpecified
        End Get
        Set
            Me.bat_change_req_date__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property option_name__c() As String
        Get
            ' Returns the text as stored. It is not matched here against any option_setting__c
            ' name.
            Return Me.option_name__cField
        End Get
        Set
            Me.option_name__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only. option_use_date__cSpecified decides whether it is sent, as for the other
    ''' dates.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property option_use_date__c() As System.Nullable(Of Date)
        Get
            Return Me.option_use_date__cField
        End Get
        Set
            ' Setting the date leaves option_use_date__cSpecified as it was, so a value set on a
            ' new object is not sent until the flag is True.
            Me.option_use_date__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property option_use_date__cSpecified() As Boolean
        Get
            Return Me.option_use_date__cFieldSpecified
        End Get
        Set
            Me.option_use_date__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free text. The type accepts any string, so no set of status values is enforced by this
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property status__c() As String
        Get
            Return Me.status__cField
        End Get
        Set
            ' Stores any string. A status value is sent as given, and Nothing goes out as nil.
            Me.status__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Id of the linked tanmatujyoho__c record. tanmatujyoho__r is filled only when the query
    ''' reads through this relationship.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property tanmatujyoho__c() As String
        Get
            Return Me.tanmatujyoho__cField
        End Get
        Set
            Me.tanmatujyoho__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property tanmatujyoho__r() As tanmatujyoho__c
        Get
            Return Me.tanmatujyoho__rField
        End Get
        Set
            ' Assigning an object here leaves tanmatujyoho__c unchanged, so callers that set both
            ' must keep them consistent themselves.
            Me.tanmatujyoho__rField = value
        End Set
    End Property
End Class

''' <summary>
''' History rows for mm_kamoku__c records, with the same layout and serialization rules as
''' option_setting__History.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class mm_kamoku__History
    Inherits sObject
    
    ''' <summary>
    ''' Name, not User, as in the other History classes.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Full dateTime with no DataType, unlike the date-only custom fields of the record classes.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Object-typed store for NewValue. Its runtime type comes from the serializer on read.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' The Parent type is the only difference from option_setting__History and kokyaku__History; a
    ''' nested Parent element is read into mm_kamoku__c.
    ''' </summary>
    Private parentField As mm_kamoku__c
    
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
            ' Name of the changed field, as sent by the service. It is not checked against the
            ' properties of mm_kamoku__c.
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
    
    ''' <summary>
    ''' Object-typed, with the same runtime-type rule as option_setting__History.NewValue.
    ''' </summary>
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
            ' Nothing when the element was nil or absent. Test the runtime type before casting, as
            ' for NewValue.
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As mm_kamoku__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            ' Readable even when Parent is Nothing, because it comes from its own element.
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property
End Class

''' <summary>
''' History rows for kokyaku__c records, with the same layout as option_setting__History.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class kokyaku__History
    Inherits sObject
    
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' Typed kokyaku__c, the same type option_setting__c uses for kokyaku__r, so one piece of code
    ''' can read both.
    ''' </summary>
    Private parentField As kokyaku__c
    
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
            ' Time of the change. Sort on it only after deciding where rows with a Nothing
            ' CreatedDate belong.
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
    
    ''' <summary>
    ''' Object-typed. Test the runtime type before casting, since a value without xsi:type
    ''' arrives as an XmlNode array.
    ''' </summary>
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
            ' Same runtime-type rule as NewValue above. OldValue and NewValue must each be tested
            ' on their own.
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As kokyaku__c
        Get
            Return Me.parentField
        End Get
        Set
            ' Setting Parent does not update ParentId.
            Me.parentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            ' Storing an Id here does not load Parent, which stays as it was until it is set or
            ' read.
            Me.parentIdField = value
        End Set
    End Property
End Class
