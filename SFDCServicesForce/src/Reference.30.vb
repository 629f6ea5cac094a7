' Defines SolutionStatus, SolutionHistory and Solution, three record classes that XmlSerializer
' maps to and from elements in the urn:sobject.enterprise.soap.sforce.com namespace, each
' extending sObject. Each class keeps its values in private fields behind public properties. Every
' setter stores the value and then calls the inherited RaisePropertyChanged with the property's
' own name. Value-type members are Nullable and are paired with an XmlIgnore'd Boolean named for
' the member plus "Specified". The serializer reads that flag to decide whether to write the
' element, and sets it when it reads one. Elements are written in the sequence of their Order
' numbers, which restart at 0 in each class.
Option Strict On
Option Explicit On


''' <summary>
''' Holds audit data (creator, modifier and their timestamps) plus IsDefault, IsReviewed,
''' MasterLabel and SortOrder. Serializable also lets the private fields travel through binary
''' serialization. DebuggerStepThrough makes the debugger step over these accessors rather than into
''' them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class SolutionStatus
    Inherits sObject

    ''' <summary>
    ''' The nested User object and the CreatedById string are stored separately. Nothing here keeps
    ''' them consistent, so a caller that changes one must change the other itself if both are to be
    ''' sent.
    ''' </summary>
    Private createdByField As User

    Private createdByIdField As String

    ''' <summary>
    ''' This field and createdDateFieldSpecified are independent. Assigning CreatedDate does not
    ''' touch the flag, so a new date is written out only after CreatedDateSpecified is also set
    ''' True.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private isDefaultField As System.Nullable(Of Boolean)

    Private isDefaultFieldSpecified As Boolean

    Private isReviewedField As System.Nullable(Of Boolean)

    Private isReviewedFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' MasterLabel is a reference type, so it has no Specified partner. Because its element is
    ''' marked IsNullable, a value of Nothing is written as an element carrying xsi:nil="true"
    ''' rather than being left out.
    ''' </summary>
    Private masterLabelField As String

    ''' <summary>
    ''' Worked case: SortOrder = 3 with SortOrderSpecified False writes no element. Setting the flag
    ''' True writes &lt;SortOrder&gt;3&lt;/SortOrder&gt;. The flag True with SortOrder Nothing
    ''' writes a nil element.
    ''' </summary>
    Private sortOrderField As System.Nullable(Of Integer)

    Private sortOrderFieldSpecified As Boolean

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Order numbers follow the ordinal alphabetical order of the property names. Once any member
    ''' carries an Order, XmlSerializer requires one on every serialized member, so a new property
    ''' here needs its own number and the numbers after it shifted to keep the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' Assigning before raising means any handler reached from RaisePropertyChanged reads
            ' the new value. No comparison with the old value is made, so reassigning the same
            ' User still raises the notification.
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>  _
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
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with CreatedDate
    ''' purely through the "Specified" name suffix, so renaming either property breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            ' The flag raises its own notification under its own name, separate from the one
            ' CreatedDate raises. A listener watching only "CreatedDate" does not learn when the
            ' date is switched on or off for output.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' A three-state value: True, False, or Nothing when no value is held. Whether it is written
    ''' depends on IsDefaultSpecified, not on whether it holds a value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>  _
    Public Property IsDefault() As System.Nullable(Of Boolean)
        Get
            Return Me.isDefaultField
        End Get
        Set
            Me.isDefaultField = value
            Me.RaisePropertyChanged("IsDefault")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDefaultSpecified() As Boolean
        Get
            Return Me.isDefaultFieldSpecified
        End Get
        Set
            ' Setting this flag True while IsDefault is Nothing writes an explicit nil element.
            ' Leaving it False omits the element entirely, whatever IsDefault holds.
            Me.isDefaultFieldSpecified = value
            Me.RaisePropertyChanged("IsDefaultSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)>  _
    Public Property IsReviewed() As System.Nullable(Of Boolean)
        Get
            Return Me.isReviewedField
        End Get
        Set
            Me.isReviewedField = value
            Me.RaisePropertyChanged("IsReviewed")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsReviewedSpecified() As Boolean
        Get
            Return Me.isReviewedFieldSpecified
        End Get
        Set
            Me.isReviewedFieldSpecified = value
            Me.RaisePropertyChanged("IsReviewedSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Like CreatedBy, this nested User and LastModifiedById below are independent fields. Each is
    ''' written on its own, and each becomes a nil element when it is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=6)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=7)>  _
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=8)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            Me.masterLabelField = value
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property

    ''' <summary>
    ''' Integer? lets a missing sort position be told apart from a position of 0. Only
    ''' SortOrderSpecified decides whether either reaches the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)>  _
    Public Property SortOrder() As System.Nullable(Of Integer)
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
            Me.RaisePropertyChanged("SortOrder")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortOrderSpecified() As Boolean
        Get
            Return Me.sortOrderFieldSpecified
        End Get
        Set
            Me.sortOrderFieldSpecified = value
            Me.RaisePropertyChanged("SortOrderSpecified")
        End Set
    End Property

    ''' <summary>
    ''' SystemModstamp sorts last by name, so it takes the highest Order in this class, 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=10)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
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
End Class

''' <summary>
''' Holds one change entry: who made it and when, the Field name, OldValue and NewValue, and the
''' owning Solution as both an object and an id. Only CreatedDate and IsDeleted are value types, so
''' they alone carry Specified flags.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class SolutionHistory
    Inherits sObject

    ''' <summary>
    ''' Typed Name here, whereas the other two classes type CreatedBy as User. An incoming CreatedBy
    ''' element is therefore read into a Name instance for this class.
    ''' </summary>
    Private createdByField As Name

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' The backing field is named fieldField because it is the property name Field with the usual
    ''' Field suffix added.
    ''' </summary>
    Private fieldField As String

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' Declared as Object, so the serializer tags the element with xsi:type from the runtime type
    ''' when writing, and uses xsi:type to pick the type when reading. For example, an Integer 5 is
    ''' written as xsi:type="xsd:int". A value whose type the serializer was not told about makes
    ''' serialization throw.
    ''' </summary>
    Private newValueField As Object

    Private oldValueField As Object

    ''' <summary>
    ''' Holds a whole nested Solution alongside the SolutionId string. The two are assigned
    ''' independently, and nothing checks that the object's own id matches.
    ''' </summary>
    Private solutionField As Solution

    Private solutionIdField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>  _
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

    ''' <summary>
    ''' Stored as free text with no validation. Any string, including Nothing, is accepted and
    ''' raises "Field".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("Field")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)>  _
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
    ''' Object members have no Specified flag. Nothing is written as a nil element, and any other
    ''' value is written with its xsi:type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)>  _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set
            Me.newValueField = value
            Me.RaisePropertyChanged("NewValue")
        End Set
    End Property

    ''' <summary>
    ''' OldValue mirrors NewValue: same Object typing, same nil handling, and its own Order so the
    ''' old value follows the new one on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=6)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property

    ''' <summary>
    ''' The property shares its name with its type. The serializer names the element Solution and
    ''' fills it with a full Solution instance, including any nested QueryResult elements present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=7)>  _
    Public Property Solution() As Solution
        Get
            Return Me.solutionField
        End Get
        Set
            Me.solutionField = value
            Me.RaisePropertyChanged("Solution")
        End Set
    End Property

    ''' <summary>
    ''' SolutionId sorts last by name in this class, so it takes Order 8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=8)>  _
    Public Property SolutionId() As String
        Get
            Return Me.solutionIdField
        End Get
        Set
            Me.solutionIdField = value
            Me.RaisePropertyChanged("SolutionId")
        End Set
    End Property
End Class

''' <summary>
''' Holds a main record: scalar text and flags, usage count, audit dates, and Owner, CreatedBy and
''' LastModifiedBy as User objects paired with id strings. It also carries many QueryResult members
''' for related collections and a UserRecordAccess object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Solution
    Inherits sObject

    ''' <summary>
    ''' Each QueryResult field holds a nested result for one related collection. It stays Nothing
    ''' unless the incoming message contains that element, and Nothing is written back out as a nil
    ''' element.
    ''' </summary>
    Private activityHistoriesField As QueryResult

    Private attachedContentDocumentsField As QueryResult

    Private attachmentsField As QueryResult

    Private caseSolutionsField As QueryResult

    Private combinedAttachmentsField As QueryResult

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private eventsField As QueryResult

    Private feedSubscriptionsForEntityField As QueryResult

    Private feedsField As QueryResult

    Private historiesField As QueryResult

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' Each Boolean flag on this class is Nullable and has its own Specified partner. Setting
    ''' IsHtml = True alone writes nothing until IsHtmlSpecified is also True.
    ''' </summary>
    Private isHtmlField As System.Nullable(Of Boolean)

    Private isHtmlFieldSpecified As Boolean

    Private isPublishedField As System.Nullable(Of Boolean)

    Private isPublishedFieldSpecified As Boolean

    Private isPublishedInPublicKbField As System.Nullable(Of Boolean)

    Private isPublishedInPublicKbFieldSpecified As Boolean

    Private isReviewedField As System.Nullable(Of Boolean)

    Private isReviewedFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' LastReferencedDate and LastViewedDate follow the same value-plus-flag pattern as the other
    ''' dates. Each must have its flag set for a value to be written.
    ''' </summary>
    Private lastReferencedDateField As System.Nullable(Of Date)

    Private lastReferencedDateFieldSpecified As Boolean

    Private lastViewedDateField As System.Nullable(Of Date)

    Private lastViewedDateFieldSpecified As Boolean

    Private openActivitiesField As QueryResult

    ''' <summary>
    ''' Owner and OwnerId are stored independently, as with the other User and id pairs, so updating
    ''' one does not update the other.
    ''' </summary>
    Private ownerField As User

    Private ownerIdField As String

    Private processInstancesField As QueryResult

    Private processStepsField As QueryResult

    Private solutionNameField As String

    Private solutionNoteField As String

    Private solutionNumberField As String

    ''' <summary>
    ''' Status is a plain String. No code here ties it to the SolutionStatus class or checks its
    ''' value.
    ''' </summary>
    Private statusField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private tasksField As QueryResult

    ''' <summary>
    ''' Worked case: TimesUsed = 0 with TimesUsedSpecified True writes
    ''' &lt;TimesUsed&gt;0&lt;/TimesUsed&gt;. With the flag False, nothing is written, which a
    ''' reader cannot distinguish from an absent count.
    ''' </summary>
    Private timesUsedField As System.Nullable(Of Integer)

    Private timesUsedFieldSpecified As Boolean

    Private userRecordAccessField As UserRecordAccess

    Private votesField As QueryResult

    ''' <summary>
    ''' Order values run from 0 to 35 in ordinal alphabetical order of the property names.
    ''' QueryResult and scalar members are interleaved rather than grouped by kind, and CreatedBy,
    ''' for instance, sits at 5 after CombinedAttachments.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            Return Me.activityHistoriesField
        End Get
        Set
            Me.activityHistoriesField = value
            Me.RaisePropertyChanged("ActivityHistories")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>  _
    Public Property CaseSolutions() As QueryResult
        Get
            Return Me.caseSolutionsField
        End Get
        Set
            Me.caseSolutionsField = value
            Me.RaisePropertyChanged("CaseSolutions")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=6)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=7)>  _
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=8)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
            Me.RaisePropertyChanged("Events")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property

    ''' <summary>
    ''' Ordinal ordering puts the capital S of FeedSubscriptionsForEntity before the lowercase s of
    ''' Feeds. That is why Feeds takes Order 10, after FeedSubscriptionsForEntity at 9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=10)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=11)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=12)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property

    ''' <summary>
    ''' An incoming IsDeleted element sets both the value and this flag. Writing the same object
    ''' back out therefore reproduces the element unless the flag is cleared.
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=13)>  _
    Public Property IsHtml() As System.Nullable(Of Boolean)
        Get
            Return Me.isHtmlField
        End Get
        Set
            Me.isHtmlField = value
            Me.RaisePropertyChanged("IsHtml")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsHtmlSpecified() As Boolean
        Get
            Return Me.isHtmlFieldSpecified
        End Get
        Set
            Me.isHtmlFieldSpecified = value
            Me.RaisePropertyChanged("IsHtmlSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=14)>  _
    Public Property IsPublished() As System.Nullable(Of Boolean)
        Get
            Return Me.isPublishedField
        End Get
        Set
            Me.isPublishedField = value
            Me.RaisePropertyChanged("IsPublished")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPublishedSpecified() As Boolean
        Get
            Return Me.isPublishedFieldSpecified
        End Get
        Set
            Me.isPublishedFieldSpecified = value
            Me.RaisePropertyChanged("IsPublishedSpecified")
        End Set
    End Property

    ''' <summary>
    ''' IsPublishedInPublicKb sorts after IsPublished because it extends that name, so it takes
    ''' Order 15, directly after IsPublished at 14.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=15)>  _
    Public Property IsPublishedInPublicKb() As System.Nullable(Of Boolean)
        Get
            Return Me.isPublishedInPublicKbField
        End Get
        Set
            Me.isPublishedInPublicKbField = value
            Me.RaisePropertyChanged("IsPublishedInPublicKb")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPublishedInPublicKbSpecified() As Boolean
        Get
            Return Me.isPublishedInPublicKbFieldSpecified
        End Get
        Set
            Me.isPublishedInPublicKbFieldSpecified = value
            Me.RaisePropertyChanged("IsPublishedInPublicKbSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=16)>  _
    Public Property IsReviewed() As System.Nullable(Of Boolean)
        Get
            Return Me.isReviewedField
        End Get
        Set
            Me.isReviewedField = value
            Me.RaisePropertyChanged("IsReviewed")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsReviewedSpecified() As Boolean
        Get
            Return Me.isReviewedFieldSpecified
        End Get
        Set
            Me.isReviewedFieldSpecified = value
            Me.RaisePropertyChanged("IsReviewedSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=17)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=18)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=19)>  _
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=20)>  _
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=21)>  _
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=22)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
            Me.RaisePropertyChanged("OpenActivities")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=23)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=24)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=25)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=26)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=27)>  _
    Public Property SolutionName() As String
        Get
            Return Me.solutionNameField
        End Get
        Set
            Me.solutionNameField = value
            Me.RaisePropertyChanged("SolutionName")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=28)>  _
    Public Property SolutionNote() As String
        Get
            Return Me.solutionNoteField
        End Get
        Set
            Me.solutionNoteField = value
            Me.RaisePropertyChanged("SolutionNote")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=29)>  _
    Public Property SolutionNumber() As String
        Get
            Return Me.solutionNumberField
        End Get
        Set
            Me.solutionNumberField = value
            Me.RaisePropertyChanged("SolutionNumber")
        End Set
    End Property

    ''' <summary>
    ''' Any text is accepted. Nothing is written as a nil element, because strings rely on
    ''' IsNullable rather than a Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=30)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=31)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=32)>  _
    Public Property Tasks() As QueryResult
        Get
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
            Me.RaisePropertyChanged("Tasks")
        End Set
    End Property

    ''' <summary>
    ''' Integer? keeps "no count" (Nothing) distinct from a count of 0. Only TimesUsedSpecified
    ''' decides whether either reaches the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=33)>  _
    Public Property TimesUsed() As System.Nullable(Of Integer)
        Get
            Return Me.timesUsedField
        End Get
        Set
            Me.timesUsedField = value
            Me.RaisePropertyChanged("TimesUsed")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimesUsedSpecified() As Boolean
        Get
            Return Me.timesUsedFieldSpecified
        End Get
        Set
            Me.timesUsedFieldSpecified = value
            Me.RaisePropertyChanged("TimesUsedSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The property shares its name with its type, as Solution does in SolutionHistory. The element
    ''' is read into a UserRecordAccess instance and is written as nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=34)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property

    ''' <summary>
    ''' Votes sorts last by name, so it takes the highest Order, 35. A member added after it
    ''' alphabetically would take 36.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=35)>  _
    Public Property Votes() As QueryResult
        Get
            Return Me.votesField
        End Get
        Set
            Me.votesField = value
            ' As in every setter in these classes, the notification is raised after the store and
            ' without comparing against the previous value.
            Me.RaisePropertyChanged("Votes")
        End Set
    End Property
End Class
