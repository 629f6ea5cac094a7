' Defines seven case-related record classes, each an sObject subtype that XmlSerializer maps to
' the urn:sobject.enterprise.soap.sforce.com namespace when reading and writing SOAP messages.
' Every public property passes straight through to one private backing field, with no validation,
' defaulting or cross-field logic. Each Nullable value-type field (date, Boolean, integer) is
' paired with an XmlIgnore'd XxxSpecified flag that XmlSerializer finds by name. It emits the
' element only when the flag is True, and it sets the flag when the element is read.
' Reference-typed properties have no flag and, because of IsNullable:=True, are written as xsi:nil
' elements when Nothing.
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class CaseStatus
    Inherits sObject

    ''' <summary>
    ''' CaseStatus keeps the related User record and its id as two independent fields
    ''' (createdByField and createdByIdField). Nothing in this class keeps them in step, so setting
    ''' CreatedBy leaves CreatedById unchanged, and each is serialized on its own.
    ''' </summary>
    Private createdByField As User

    ''' <summary>
    ''' Plain String with no Specified partner, so a Nothing value still goes out as an explicit nil
    ''' element rather than being left out.
    ''' </summary>
    Private createdByIdField As String

    ''' <summary>
    ''' Date? that can be Nothing. Whether it appears on the wire is decided by
    ''' createdDateFieldSpecified, not by whether it holds a value.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)

    ''' <summary>
    ''' Defaults to False, so a freshly built CaseStatus emits no CreatedDate element even after
    ''' CreatedDate is assigned. For example, setting CreatedDate to a date while this stays False
    ''' yields XML with no CreatedDate at all.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' Three-valued: Nothing, True or False. Together with isClosedFieldSpecified this gives four
    ''' wire outcomes: omitted (flag False), nil (flag True with Nothing), true, or false.
    ''' </summary>
    Private isClosedField As System.Nullable(Of Boolean)

    ''' <summary>
    ''' XmlSerializer sets this to True when an IsClosed element is read. A caller building a
    ''' request must set it itself, or IsClosed is dropped whatever value it holds.
    ''' </summary>
    Private isClosedFieldSpecified As Boolean

    ''' <summary>
    ''' Same Nullable-plus-flag scheme as isClosedField, with isDefaultFieldSpecified as its flag.
    ''' </summary>
    Private isDefaultField As System.Nullable(Of Boolean)

    Private isDefaultFieldSpecified As Boolean

    ''' <summary>
    ''' Holds the whole related User record, not just its id. On read it is filled only when the
    ''' message carries a nested LastModifiedBy element; otherwise it stays Nothing.
    ''' </summary>
    Private lastModifiedByField As User

    ''' <summary>
    ''' Independent of lastModifiedByField; a message may carry the id without the nested record, or
    ''' the reverse.
    ''' </summary>
    Private lastModifiedByIdField As String

    ''' <summary>
    ''' Paired with lastModifiedDateFieldSpecified below, which alone decides whether the date is
    ''' written.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' String with no flag; a Nothing label is sent as a nil MasterLabel element.
    ''' </summary>
    Private masterLabelField As String

    ''' <summary>
    ''' Integer? paired with sortOrderFieldSpecified. For example, SortOrder = 3 with the flag True
    ''' writes a SortOrder element holding 3, while the same value with the flag False writes
    ''' nothing for SortOrder.
    ''' </summary>
    Private sortOrderField As System.Nullable(Of Integer)

    Private sortOrderFieldSpecified As Boolean

    ''' <summary>
    ''' Same date-plus-flag pairing as createdDateField; systemModstampFieldSpecified controls its
    ''' output.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' IsNullable:=True makes XmlSerializer write a Nothing CreatedBy as an element marked xsi:nil
    ''' instead of omitting it, and accept such a nil element on read as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedBy() As User
        Get
            ' Returns the stored User instance itself, so edits made through the returned object
            ' change this record's nested data.
            Return Me.createdByField
        End Get
        Set(value As User)
            Me.createdByField = value
        End Set
    End Property

    ''' <summary>
    ''' CreatedById is a separate string; it is not derived from CreatedBy.Id or any other member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(value As String)
            Me.createdByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning this alone does not put CreatedDate on the wire; CreatedDateSpecified must also be
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore stops the flag from becoming an element of its own. XmlSerializer still reads and
    ''' writes it through the Name-plus-Specified naming convention, so renaming either CreatedDate
    ''' or this property breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' True either when a CreatedDate element was present in the message read into this
            ' object or when a caller set it to ask for the date to be sent.
            Return Me.createdDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For example, IsClosed = False with IsClosedSpecified True writes false. Leaving the flag
    ''' False means no IsClosed element is sent at all, which is not the same message as one
    ''' carrying false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property IsClosed() As System.Nullable(Of Boolean)
        Get
            Return Me.isClosedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isClosedField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set alongside IsClosed; the two setters are independent and neither touches the
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IsClosedSpecified() As Boolean
        Get
            Return Me.isClosedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isClosedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same scheme as IsClosed: the value and IsDefaultSpecified are assigned separately, and both
    ''' are needed for IsDefault to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property IsDefault() As System.Nullable(Of Boolean)
        Get
            Return Me.isDefaultField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDefaultField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IsDefaultSpecified() As Boolean
        Get
            Return Me.isDefaultFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDefaultFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a User here does not update LastModifiedById; the nested record and the id are
    ''' written as two separate elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(value As User)
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(value As String)
            Me.lastModifiedByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Carried in outgoing XML only while LastModifiedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No checks are applied; any text, including Nothing, is stored and sent as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set(value As String)
            Me.masterLabelField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer? so that, after a read, a sort order that was absent or nil (Nothing) stays
    ''' distinguishable from one that was 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property SortOrder() As System.Nullable(Of Integer)
        Get
            Return Me.sortOrderField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.sortOrderField = value
        End Set
    End Property

    ''' <summary>
    ''' Set by XmlSerializer when SortOrder was present in the message; the caller must set it for
    ''' outgoing data.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SortOrderSpecified() As Boolean
        Get
            Return Me.sortOrderFieldSpecified
        End Get
        Set(value As Boolean)
            Me.sortOrderFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other dates, this is ignored on output unless SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class CaseSolution
    Inherits sObject

    ''' <summary>
    ''' CaseSolution joins one [Case] and one Solution. Each side is stored twice, as the nested
    ''' object (caseField, solutionField) and as an id string (caseIdField, solutionIdField), and
    ''' the two copies are never reconciled here. The brackets around Case escape the VB keyword so
    ''' that it can serve as a type and member name.
    ''' </summary>
    Private caseField As [Case]

    ''' <summary>
    ''' Id string of the linked case; setting caseField does not fill it.
    ''' </summary>
    Private caseIdField As String

    Private createdByField As User

    Private createdByIdField As String

    ''' <summary>
    ''' Date? whose output depends on createdDateFieldSpecified below.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' Boolean? paired with isDeletedFieldSpecified, following the same omitted, nil, true or false
    ''' outcomes as the other flags.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' Nested Solution record, held by reference; independent of solutionIdField.
    ''' </summary>
    Private solutionField As Solution

    Private solutionIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' The bracketed name [Case] still serializes as an element called Case, because the brackets
    ''' only escape the keyword in VB source and do not become part of the member name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property [Case]() As [Case]
        Get
            ' Returns the stored [Case] reference directly, not a copy.
            Return Me.caseField
        End Get
        Set(value As [Case])
            Me.caseField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CaseId() As String
        Get
            Return Me.caseIdField
        End Get
        Set(value As String)
            Me.caseIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(value As User)
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(value As String)
            Me.createdByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' CreatedDate and CreatedDateSpecified work as a pair here exactly as in CaseStatus.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' After a read, IsDeleted being Nothing can mean either that no element came or that an
    ''' explicit nil came; IsDeletedSpecified tells the two apart (False versus True).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property shares its name with its type, Solution.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Solution() As Solution
        Get
            Return Me.solutionField
        End Get
        Set(value As Solution)
            Me.solutionField = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of Solution; both may be sent, and they are not checked against each other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property SolutionId() As String
        Get
            Return Me.solutionIdField
        End Get
        Set(value As String)
            Me.solutionIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Sent only while SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class CaseShare
    Inherits sObject

    ''' <summary>
    ''' CaseShare ties a [Case] to a user or group id with an access level and a row cause, both
    ''' held as plain strings. Unlike its neighbours it has no CreatedDate or SystemModstamp, so
    ''' only IsDeleted and LastModifiedDate carry Specified flags.
    ''' </summary>
    Private caseField As [Case]

    ''' <summary>
    ''' Free-form string; nothing here limits it to particular access levels, so any value, misspelt
    ''' or not, is sent unchanged.
    ''' </summary>
    Private caseAccessLevelField As String

    ''' <summary>
    ''' Id string for the shared case, kept apart from caseField.
    ''' </summary>
    Private caseIdField As String

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' Nested User record; independent of lastModifiedByIdField.
    ''' </summary>
    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' Plain string with no validation, written as nil when Nothing.
    ''' </summary>
    Private rowCauseField As String

    ''' <summary>
    ''' One string field serves for either a user id or a group id; the class stores no indicator of
    ''' which kind it holds.
    ''' </summary>
    Private userOrGroupIdField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property [Case]() As [Case]
        Get
            Return Me.caseField
        End Get
        Set(value As [Case])
            Me.caseField = value
        End Set
    End Property

    ''' <summary>
    ''' Element name CaseAccessLevel; a Nothing value goes out as nil, not omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CaseAccessLevel() As String
        Get
            Return Me.caseAccessLevelField
        End Get
        Set(value As String)
            Me.caseAccessLevelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CaseId() As String
        Get
            Return Me.caseIdField
        End Get
        Set(value As String)
            Me.caseIdField = value
        End Set
    End Property

    ''' <summary>
    ''' IsDeleted and IsDeletedSpecified must both be set for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(value As User)
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(value As String)
            Me.lastModifiedByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Written only when LastModifiedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing is written as a nil RowCause element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property RowCause() As String
        Get
            Return Me.rowCauseField
        End Get
        Set(value As String)
            Me.rowCauseField = value
        End Set
    End Property

    ''' <summary>
    ''' No format check; whatever id string is assigned is sent as is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property UserOrGroupId() As String
        Get
            Return Me.userOrGroupIdField
        End Get
        Set(value As String)
            Me.userOrGroupIdField = value
        End Set
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class CaseHistory
    Inherits sObject

    ''' <summary>
    ''' CaseHistory carries a field name (Field) together with an old and a new value, both typed
    ''' Object, against a [Case]. Its creator is typed Name rather than User, and it has no
    ''' last-modified members.
    ''' </summary>
    Private caseField As [Case]

    Private caseIdField As String

    ''' <summary>
    ''' Typed Name, unlike the User-typed CreatedBy of CaseStatus, CaseSolution and CaseContactRole,
    ''' so code reading CreatedBy across these classes cannot treat it as one type.
    ''' </summary>
    Private createdByField As Name

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' Backing field for the Field property; plain string.
    ''' </summary>
    Private fieldField As String

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' Declared Object so that values of any serialisable type fit; see NewValue for how that
    ''' affects the XML.
    ''' </summary>
    Private newValueField As Object

    ''' <summary>
    ''' Same Object typing as newValueField; the two are stored independently.
    ''' </summary>
    Private oldValueField As Object

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property [Case]() As [Case]
        Get
            Return Me.caseField
        End Get
        Set(value As [Case])
            Me.caseField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CaseId() As String
        Get
            Return Me.caseIdField
        End Get
        Set(value As String)
            Me.caseIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Holds a Name instance, written as nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set(value As Name)
            Me.createdByField = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of CreatedBy; not derived from it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(value As String)
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Free text with no checks, sent as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set(value As String)
            Me.fieldField = value
        End Set
    End Property

    ''' <summary>
    ''' Value is only sent while IsDeletedSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because the type is Object, XmlSerializer writes an xsi:type attribute taken from the
    ''' value's runtime type, and on read the result's type follows the incoming xsi:type. Callers
    ''' should test the returned type, for example with TypeOf, rather than assume String.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set(value As Object)
            Me.newValueField = value
        End Set
    End Property

    ''' <summary>
    ''' Handled like NewValue; the old and new values may come back as different runtime types.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set(value As Object)
            Me.oldValueField = value
        End Set
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class CaseFeed
    Inherits sObject

    ''' <summary>
    ''' CaseFeed holds text (Body, Title, LinkUrl), an attached file (ContentData with its name,
    ''' description, type and size), two counters, three nested QueryResult members and a [Case]
    ''' parent. Each member is set and read on its own, and none is derived from another.
    ''' </summary>
    Private bodyField As String

    ''' <summary>
    ''' Integer? with commentCountFieldSpecified; it is not computed from feedCommentsField.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)

    Private commentCountFieldSpecified As Boolean

    ''' <summary>
    ''' Raw file bytes; see ContentData for how they are encoded.
    ''' </summary>
    Private contentDataField As Byte()

    Private contentDescriptionField As String

    ''' <summary>
    ''' File name string; nothing ties it to contentTypeField or to the bytes.
    ''' </summary>
    Private contentFileNameField As String

    ''' <summary>
    ''' Not derived from contentDataField. For example, assigning a 1,024-byte array to ContentData
    ''' leaves ContentSize as it was until it is set separately, along with ContentSizeSpecified.
    ''' </summary>
    Private contentSizeField As System.Nullable(Of Integer)

    Private contentSizeFieldSpecified As Boolean

    ''' <summary>
    ''' Plain string, stored and sent as given.
    ''' </summary>
    Private contentTypeField As String

    ''' <summary>
    ''' Typed Name, as in CaseHistory and CaseComment.
    ''' </summary>
    Private createdByField As Name

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' Nested QueryResult, Nothing unless the message carried a FeedComments element or a caller
    ''' assigned one.
    ''' </summary>
    Private feedCommentsField As QueryResult

    Private feedLikesField As QueryResult

    Private feedTrackedChangesField As QueryResult

    ''' <summary>
    ''' Separate from createdByField; both are typed Name and may hold different records.
    ''' </summary>
    Private insertedByField As Name

    Private insertedByIdField As String

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' Integer? with likeCountFieldSpecified; not computed from feedLikesField.
    ''' </summary>
    Private likeCountField As System.Nullable(Of Integer)

    Private likeCountFieldSpecified As Boolean

    Private linkUrlField As String

    ''' <summary>
    ''' The parent record is typed [Case]; parentIdField holds its id separately.
    ''' </summary>
    Private parentField As [Case]

    Private parentIdField As String

    ''' <summary>
    ''' Plain id string with no check on what kind of record it names.
    ''' </summary>
    Private relatedRecordIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private titleField As String

    Private typeField As String

    ''' <summary>
    ''' A Nothing Body is written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set(value As String)
            Me.bodyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CommentCount() As System.Nullable(Of Integer)
        Get
            Return Me.commentCountField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.commentCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set(value As Boolean)
            Me.commentCountFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType:="base64Binary" makes XmlSerializer write the bytes as base64 text and decode them
    ''' on read. For example, a 3-byte array becomes 4 base64 characters on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=True)> _
    Public Property ContentData() As Byte()
        Get
            ' Returns the stored array itself, not a copy, so writing into the returned array
            ' changes this record's content.
            Return Me.contentDataField
        End Get
        Set(value() As Byte)
            Me.contentDataField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property ContentDescription() As String
        Get
            Return Me.contentDescriptionField
        End Get
        Set(value As String)
            Me.contentDescriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property ContentFileName() As String
        Get
            Return Me.contentFileNameField
        End Get
        Set(value As String)
            Me.contentFileNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Sent only when ContentSizeSpecified is True, regardless of ContentData.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property ContentSize() As System.Nullable(Of Integer)
        Get
            Return Me.contentSizeField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.contentSizeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ContentSizeSpecified() As Boolean
        Get
            Return Me.contentSizeFieldSpecified
        End Get
        Set(value As Boolean)
            Me.contentSizeFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set(value As String)
            Me.contentTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set(value As Name)
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(value As String)
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Holds a whole QueryResult object; FeedLikes and FeedTrackedChanges below have the same shape
    ''' and the same nil handling.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property FeedComments() As QueryResult
        Get
            Return Me.feedCommentsField
        End Get
        Set(value As QueryResult)
            Me.feedCommentsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property FeedLikes() As QueryResult
        Get
            Return Me.feedLikesField
        End Get
        Set(value As QueryResult)
            Me.feedLikesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property FeedTrackedChanges() As QueryResult
        Get
            Return Me.feedTrackedChangesField
        End Get
        Set(value As QueryResult)
            Me.feedTrackedChangesField = value
        End Set
    End Property

    ''' <summary>
    ''' InsertedBy is distinct from CreatedBy; setting one leaves the other untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property InsertedBy() As Name
        Get
            Return Me.insertedByField
        End Get
        Set(value As Name)
            Me.insertedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property InsertedById() As String
        Get
            Return Me.insertedByIdField
        End Get
        Set(value As String)
            Me.insertedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' LikeCount needs LikeCountSpecified set to True to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LikeCount() As System.Nullable(Of Integer)
        Get
            Return Me.likeCountField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.likeCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property LikeCountSpecified() As Boolean
        Get
            Return Me.likeCountFieldSpecified
        End Get
        Set(value As Boolean)
            Me.likeCountFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LinkUrl() As String
        Get
            Return Me.linkUrlField
        End Get
        Set(value As String)
            Me.linkUrlField = value
        End Set
    End Property

    ''' <summary>
    ''' Parent holds the nested [Case]; ParentId is a separate string and is not filled from it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Parent() As [Case]
        Get
            Return Me.parentField
        End Get
        Set(value As [Case])
            Me.parentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set(value As String)
            Me.parentIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property RelatedRecordId() As String
        Get
            Return Me.relatedRecordIdField
        End Get
        Set(value As String)
            Me.relatedRecordIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Written only when SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set(value As String)
            Me.titleField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string with no checks on allowed values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set(value As String)
            Me.typeField = value
        End Set
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class CaseContactRole
    Inherits sObject

    ''' <summary>
    ''' CaseContactRole links a [Case] and a Contact with a Role string. The case side is named
    ''' Cases and CasesId here, so code written against the CaseId of CaseSolution, CaseShare or
    ''' CaseHistory does not carry over.
    ''' </summary>
    Private casesField As [Case]

    ''' <summary>
    ''' Id string of the case, independent of casesField.
    ''' </summary>
    Private casesIdField As String

    ''' <summary>
    ''' Nested Contact record; contactIdField holds its id separately.
    ''' </summary>
    Private contactField As Contact

    Private contactIdField As String

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' Free-form string; no set of allowed roles is enforced here.
    ''' </summary>
    Private roleField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' The element name follows the property name, Cases, not Case.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Cases() As [Case]
        Get
            Return Me.casesField
        End Get
        Set(value As [Case])
            Me.casesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CasesId() As String
        Get
            Return Me.casesIdField
        End Get
        Set(value As String)
            Me.casesIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Returns and stores the Contact reference as given, without copying.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Contact() As Contact
        Get
            Return Me.contactField
        End Get
        Set(value As Contact)
            Me.contactField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property ContactId() As String
        Get
            Return Me.contactIdField
        End Get
        Set(value As String)
            Me.contactIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(value As User)
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(value As String)
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' IsDeleted and IsDeletedSpecified must both be set for the value to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(value As User)
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(value As String)
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Nothing Role is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Role() As String
        Get
            Return Me.roleField
        End Get
        Set(value As String)
            Me.roleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class CaseComment
    Inherits sObject

    ''' <summary>
    ''' CaseComment holds CommentBody text attached to a [Case] through Parent and ParentId, with
    ''' IsPublished as a Boolean? flag. Both its CreatedBy and its LastModifiedBy are typed Name.
    ''' </summary>
    Private commentBodyField As String

    ''' <summary>
    ''' Typed Name rather than User.
    ''' </summary>
    Private createdByField As Name

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' Three-valued Boolean? paired with isPublishedFieldSpecified below.
    ''' </summary>
    Private isPublishedField As System.Nullable(Of Boolean)

    Private isPublishedFieldSpecified As Boolean

    ''' <summary>
    ''' Typed Name, matching createdByField in this class.
    ''' </summary>
    Private lastModifiedByField As Name

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' Nested parent [Case], independent of parentIdField.
    ''' </summary>
    Private parentField As [Case]

    Private parentIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Plain text with no length or content checks.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CommentBody() As String
        Get
            Return Me.commentBodyField
        End Get
        Set(value As String)
            Me.commentBodyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set(value As Name)
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(value As String)
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As elsewhere, IsDeleted reads back as Nothing both when the element is absent and when it is
    ''' nil; IsDeletedSpecified separates the two.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For example, IsPublished = True with IsPublishedSpecified False sends no IsPublished
    ''' element; the flag must be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property IsPublished() As System.Nullable(Of Boolean)
        Get
            Return Me.isPublishedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isPublishedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IsPublishedSpecified() As Boolean
        Get
            Return Me.isPublishedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isPublishedFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedBy() As Name
        Get
            Return Me.lastModifiedByField
        End Get
        Set(value As Name)
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(value As String)
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting Parent does not update ParentId; the two are written as separate elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Parent() As [Case]
        Get
            Return Me.parentField
        End Get
        Set(value As [Case])
            Me.parentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set(value As String)
            Me.parentIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    ''' <summary>
    ''' Set by XmlSerializer on read when SystemModstamp is present; set it yourself before sending
    ''' a value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class
