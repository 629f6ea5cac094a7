' Defines two XML-serializable record classes, CollaborationGroup and Announcement, both derived
' from sObject, whose public properties map one-to-one onto elements of the type's XML namespace.
' Every setter first stores the value in a private backing field and then calls the inherited
' RaisePropertyChanged with that property's own name. Each Nullable value-type property has a
' companion Boolean ...Specified property that is kept out of the XML, and XmlSerializer reads
' that flag to decide whether the value's element is written at all. The two classes refer to each
' other through CollaborationGroup.Announcement and Announcement.Parent, so callers build a tree
' of these objects rather than a loop.
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' XmlType places the elements of this class in the same namespace used by Announcement below.
''' Serializable lets formatter-based serialization copy the private fields, including the
''' ...Specified flags. DebuggerStepThrough makes the debugger step over these trivial accessors.
''' DesignerCategory("code") makes the IDE open the class as code rather than in a component
''' designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CollaborationGroup
    Inherits sObject

    ''' <summary>
    ''' Holds a full Announcement object, which XmlSerializer nests as a child element.
    ''' Announcement.Parent points back to a CollaborationGroup, so this reference and that one
    ''' should never close a loop before serializing, because the serializer walks references as a
    ''' tree and fails on a cycle.
    ''' </summary>
    Private announcementField As Announcement

    ''' <summary>
    ''' Kept apart from announcementField: setting one never updates the other, so a caller may send
    ''' the Id, the nested object, both, or neither, and each is written on its own.
    ''' </summary>
    Private announcementIdField As String

    Private attachedContentDocumentsField As QueryResult

    ''' <summary>
    ''' Nullable so that an absent or nil element can be told apart from an explicit False after
    ''' deserialization.
    ''' </summary>
    Private canHaveGuestsField As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Defaults to False, so a newly constructed group omits CanHaveGuests from its XML until this
    ''' flag is set True, whatever value the Nullable holds.
    ''' </summary>
    Private canHaveGuestsFieldSpecified As Boolean

    Private collaborationTypeField As String

    Private combinedAttachmentsField As QueryResult

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private descriptionField As String

    Private feedSubscriptionsForEntityField As QueryResult

    Private feedsField As QueryResult

    Private fullPhotoUrlField As String

    Private groupMemberRequestsField As QueryResult

    Private groupMembersField As QueryResult

    Private hasPrivateFieldsAccessField As System.Nullable(Of Boolean)

    Private hasPrivateFieldsAccessFieldSpecified As Boolean

    Private informationBodyField As String

    Private informationTitleField As String

    Private isArchivedField As System.Nullable(Of Boolean)

    Private isArchivedFieldSpecified As Boolean

    Private isAutoArchiveDisabledField As System.Nullable(Of Boolean)

    Private isAutoArchiveDisabledFieldSpecified As Boolean

    Private lastFeedModifiedDateField As System.Nullable(Of Date)

    Private lastFeedModifiedDateFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    Private lastReferencedDateField As System.Nullable(Of Date)

    Private lastReferencedDateFieldSpecified As Boolean

    Private lastViewedDateField As System.Nullable(Of Date)

    Private lastViewedDateFieldSpecified As Boolean

    Private memberCountField As System.Nullable(Of Integer)

    Private memberCountFieldSpecified As Boolean

    Private nameField As String

    Private ownerField As User

    Private ownerIdField As String

    Private smallPhotoUrlField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Order fixes this element's position in the serialized sequence, and the numbers here run 0
    ''' through 31 with no gaps. XmlSerializer requires every serialized member of a type to carry
    ''' an Order once any member does, so a new property needs its own unused number and must be
    ''' placed to match the expected element sequence. IsNullable:=true means a Nothing reference is
    ''' written as an empty element marked xsi:nil rather than left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Announcement() As Announcement
        Get
            Return Me.announcementField
        End Get
        Set
            Me.announcementField = value
            ' Raised after the field is assigned, so anything reached through this call that reads
            ' the property sees the new value. There is no equality check, so assigning the same
            ' value again still raises the notification.
            Me.RaisePropertyChanged("Announcement")
        End Set
    End Property

    ''' <summary>
    ''' A plain String with IsNullable:=true: Nothing serializes as a nil element, and an empty
    ''' string serializes as an empty element without the nil marker.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AnnouncementId() As String
        Get
            Return Me.announcementIdField
        End Get
        Set
            Me.announcementIdField = value
            Me.RaisePropertyChanged("AnnouncementId")
        End Set
    End Property

    ''' <summary>
    ''' QueryResult-typed properties such as this one nest a whole related result as a child
    ''' element. They carry no ...Specified flag, so Nothing is still written, as a nil element,
    ''' rather than omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property

    ''' <summary>
    ''' For this Nullable(Of Boolean), output depends on both properties. If CanHaveGuestsSpecified
    ''' is False, no element is written. If it is True and the value is Nothing, a nil element is
    ''' written. If it is True and the value is True, the element carries true. On deserialization,
    ''' XmlSerializer sets the flag True whenever the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CanHaveGuests() As System.Nullable(Of Boolean)
        Get
            Return Me.canHaveGuestsField
        End Get
        Set
            Me.canHaveGuestsField = value
            Me.RaisePropertyChanged("CanHaveGuests")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, while the "Specified" name suffix is what
    ''' XmlSerializer matches to the CanHaveGuests property.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CanHaveGuestsSpecified() As Boolean
        Get
            Return Me.canHaveGuestsFieldSpecified
        End Get
        Set
            ' Changing the flag never touches canHaveGuestsField, and setting CanHaveGuests never
            ' sets this flag, so callers that want a value sent must set both. The notification
            ' uses the flag's own name, separate from the value's.
            Me.canHaveGuestsFieldSpecified = value
            Me.RaisePropertyChanged("CanHaveGuestsSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CollaborationType() As String
        Get
            Return Me.collaborationTypeField
        End Get
        Set
            Me.collaborationTypeField = value
            Me.RaisePropertyChanged("CollaborationType")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property

    ''' <summary>
    ''' The nested User object and CreatedById are written independently. A mismatch between them is
    ''' serialized exactly as set, because neither setter reads the other field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' A Nothing date with CreatedDateSpecified True produces a nil element. A real Date is written
    ''' as xs:dateTime, and its Kind decides whether an offset appears in the text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' For example, after a response containing CreatedDate is deserialized, this flag is True, so
    ''' serializing the same object again echoes the date back. Set it False to drop the element
    ''' from outgoing XML.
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' Order:=10 places this element after Description (9) and before Feeds (11). Reordering the
    ''' numbers changes the element sequence even when the property declarations stay where they
    ''' are.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property FullPhotoUrl() As String
        Get
            Return Me.fullPhotoUrlField
        End Get
        Set
            Me.fullPhotoUrlField = value
            Me.RaisePropertyChanged("FullPhotoUrl")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property GroupMemberRequests() As QueryResult
        Get
            Return Me.groupMemberRequestsField
        End Get
        Set
            Me.groupMemberRequestsField = value
            Me.RaisePropertyChanged("GroupMemberRequests")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property GroupMembers() As QueryResult
        Get
            Return Me.groupMembersField
        End Get
        Set
            Me.groupMembersField = value
            Me.RaisePropertyChanged("GroupMembers")
        End Set
    End Property

    ''' <summary>
    ''' Follows the same three-way pattern as CanHaveGuests: omitted, nil, or a literal true/false,
    ''' chosen by HasPrivateFieldsAccessSpecified together with the Nullable value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property HasPrivateFieldsAccess() As System.Nullable(Of Boolean)
        Get
            Return Me.hasPrivateFieldsAccessField
        End Get
        Set
            Me.hasPrivateFieldsAccessField = value
            Me.RaisePropertyChanged("HasPrivateFieldsAccess")
        End Set
    End Property

    ''' <summary>
    ''' Starts False like every ...Specified field, so it must be set True before the
    ''' HasPrivateFieldsAccess element is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasPrivateFieldsAccessSpecified() As Boolean
        Get
            Return Me.hasPrivateFieldsAccessFieldSpecified
        End Get
        Set
            Me.hasPrivateFieldsAccessFieldSpecified = value
            Me.RaisePropertyChanged("HasPrivateFieldsAccessSpecified")
        End Set
    End Property

    ''' <summary>
    ''' InformationBody and InformationTitle are separate strings with no shared validation. Either
    ''' can be Nothing while the other is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property InformationBody() As String
        Get
            Return Me.informationBodyField
        End Get
        Set
            Me.informationBodyField = value
            Me.RaisePropertyChanged("InformationBody")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property InformationTitle() As String
        Get
            Return Me.informationTitleField
        End Get
        Set
            Me.informationTitleField = value
            Me.RaisePropertyChanged("InformationTitle")
        End Set
    End Property

    ''' <summary>
    ''' IsArchived and IsAutoArchiveDisabled are stored and flagged independently. No setter here
    ''' derives one from the other, so any consistency between them is left to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property IsArchived() As System.Nullable(Of Boolean)
        Get
            Return Me.isArchivedField
        End Get
        Set
            Me.isArchivedField = value
            Me.RaisePropertyChanged("IsArchived")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsArchivedSpecified() As Boolean
        Get
            Return Me.isArchivedFieldSpecified
        End Get
        Set
            Me.isArchivedFieldSpecified = value
            Me.RaisePropertyChanged("IsArchivedSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property IsAutoArchiveDisabled() As System.Nullable(Of Boolean)
        Get
            Return Me.isAutoArchiveDisabledField
        End Get
        Set
            Me.isAutoArchiveDisabledField = value
            Me.RaisePropertyChanged("IsAutoArchiveDisabled")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsAutoArchiveDisabledSpecified() As Boolean
        Get
            Return Me.isAutoArchiveDisabledFieldSpecified
        End Get
        Set
            Me.isAutoArchiveDisabledFieldSpecified = value
            Me.RaisePropertyChanged("IsAutoArchiveDisabledSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Paired with LastFeedModifiedDateSpecified at Order 20. Like every date here, a value
    ''' assigned without setting its flag is kept in memory but never serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property LastFeedModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastFeedModifiedDateField
        End Get
        Set
            Me.lastFeedModifiedDateField = value
            Me.RaisePropertyChanged("LastFeedModifiedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastFeedModifiedDateSpecified() As Boolean
        Get
            Return Me.lastFeedModifiedDateFieldSpecified
        End Get
        Set
            Me.lastFeedModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastFeedModifiedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' LastModifiedBy (21) and LastModifiedById (22) sit next to each other in the sequence but
    ''' share no state. Each is nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
    ''' Worked case: setting MemberCount to 5 alone writes nothing, because MemberCountSpecified is
    ''' still False. Setting the flag True then writes the element with 5. Setting MemberCount back
    ''' to Nothing with the flag still True writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property MemberCount() As System.Nullable(Of Integer)
        Get
            Return Me.memberCountField
        End Get
        Set
            Me.memberCountField = value
            Me.RaisePropertyChanged("MemberCount")
        End Set
    End Property

    ''' <summary>
    ''' The only Integer-typed flag pair in the file, but it follows the same serializer rule as the
    ''' Boolean and Date pairs.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MemberCountSpecified() As Boolean
        Get
            Return Me.memberCountFieldSpecified
        End Get
        Set
            Me.memberCountFieldSpecified = value
            Me.RaisePropertyChanged("MemberCountSpecified")
        End Set
    End Property

    ''' <summary>
    ''' No length or content checks are made here. Whatever string is assigned is stored, announced
    ''' through RaisePropertyChanged and written as is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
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
    ''' Owner and OwnerId follow the same independent object-plus-Id pattern as CreatedBy and
    ''' CreatedById.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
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
    ''' SmallPhotoUrl and FullPhotoUrl are unrelated strings. Neither is derived from the other or
    ''' from any Id.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property SmallPhotoUrl() As String
        Get
            Return Me.smallPhotoUrlField
        End Get
        Set
            Me.smallPhotoUrlField = value
            Me.RaisePropertyChanged("SmallPhotoUrl")
        End Set
    End Property

    ''' <summary>
    ''' Order 31 is the highest in this class, so a new property appended after this one would take
    ''' 32.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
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
    ''' The final flag pair of CollaborationGroup. Its XmlIgnore keeps it, like the other
    ''' ...Specified members, out of the element sequence, so it needs no Order.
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
''' Uses the same attribute set and namespace as CollaborationGroup, so elements of both types are
''' qualified identically when one is nested inside the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Announcement
    Inherits sObject

    ''' <summary>
    ''' CreatedBy and CreatedById are independent here too, and setting one leaves the other
    ''' unchanged.
    ''' </summary>
    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' ExpirationDate is an ordinary Nullable(Of Date) with its own Specified flag. Nothing in this
    ''' class compares it to CreatedDate or checks it against the current time.
    ''' </summary>
    Private expirationDateField As System.Nullable(Of Date)

    Private expirationDateFieldSpecified As Boolean

    ''' <summary>
    ''' Holds a nested FeedItem object, with FeedItemId kept separately in the next field. Both are
    ''' serialized even if they disagree.
    ''' </summary>
    Private feedItemField As FeedItem

    Private feedItemIdField As String

    ''' <summary>
    ''' Whether IsDeleted is written depends solely on isDeletedFieldSpecified. A deserialized
    ''' record without the element leaves the value Nothing and the flag False.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' Typed as CollaborationGroup, which is the back-link to CollaborationGroup.Announcement. A
    ''' group whose Announcement's Parent is that same group forms a cycle that XmlSerializer cannot
    ''' write, so only one direction should be filled in an outgoing graph.
    ''' </summary>
    Private parentField As CollaborationGroup

    Private parentIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' The only reference property in Announcement without an Id counterpart. As a class-typed
    ''' value it has no Specified flag and is written as nil when Nothing.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess

    ''' <summary>
    ''' Order numbering restarts at 0 for Announcement because each type's sequence is counted
    ''' separately. The numbers here run 0 through 13.
    ''' </summary>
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
    ''' ExpirationDate sits at Order 3, directly after CreatedDate. Its flag,
    ''' ExpirationDateSpecified, is what lets a caller omit the element instead of sending nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ExpirationDate() As System.Nullable(Of Date)
        Get
            Return Me.expirationDateField
        End Get
        Set
            Me.expirationDateField = value
            Me.RaisePropertyChanged("ExpirationDate")
        End Set
    End Property

    ''' <summary>
    ''' Left False on a new instance, so an assigned expiration date is kept in memory but not sent
    ''' until this is set True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationDateSpecified() As Boolean
        Get
            Return Me.expirationDateFieldSpecified
        End Get
        Set
            Me.expirationDateFieldSpecified = value
            Me.RaisePropertyChanged("ExpirationDateSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property FeedItem() As FeedItem
        Get
            Return Me.feedItemField
        End Get
        Set
            Me.feedItemField = value
            Me.RaisePropertyChanged("FeedItem")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property FeedItemId() As String
        Get
            Return Me.feedItemIdField
        End Get
        Set
            Me.feedItemIdField = value
            Me.RaisePropertyChanged("FeedItemId")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    ''' Setting IsDeletedSpecified True while IsDeleted is Nothing produces a nil IsDeleted element
    ''' rather than omitting it.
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' The same Nullable-plus-flag pattern as in CollaborationGroup, but with Order 9 in this
    ''' class's own sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' Assigning a group here, without that group's Announcement pointing back at this object,
    ''' keeps the graph a tree that serializes normally.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Parent() As CollaborationGroup
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property

    ''' <summary>
    ''' ParentId can be sent on its own to refer to a group without nesting the Parent object. The
    ''' two fields are not synchronized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' A SystemModstamp received from a response stays in outgoing XML while this flag remains
    ''' True. Clearing the flag drops the element without losing the value.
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

    ''' <summary>
    ''' Order 13 is the last element of Announcement, and the setter raises its notification under
    ''' the name "UserRecordAccess", the same as every other property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
End Class
