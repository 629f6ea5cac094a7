' Defines two record classes, a case and a case team template, that derive from sObject and are
' read and written by the XmlSerializer. Each public property is backed by one private field. Each
' serialized property is written as an element in the namespace set by XmlType, in the sequence
' given by its Order value. Every setter stores the new value and then passes the property's name,
' as a string literal, to the inherited RaisePropertyChanged. Each nullable date or boolean has a
' companion Boolean property ending in Specified, and the serializer checks that flag, so callers
' must set the value and its flag together for the value to be sent.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace sForce
    
    ''' <summary>
    ''' Case record. The brackets around Case are required because Case is a Visual Basic keyword.
    ''' Serializable lets runtime formatters copy the private fields, DebuggerStepThrough makes the
    ''' debugger step over these simple accessors, and DesignerCategory code makes the file open in
    ''' the code editor rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class [Case]
        Inherits sObject
        
        ''' <summary>
        ''' Holds the nested Account object, while accountIdField holds an Id string on its own. No
        ''' setter updates both, so the two can disagree.
        ''' </summary>
        Private accountField As Account

        Private accountIdField As String

        ''' <summary>
        ''' Fields typed QueryResult start as Nothing. They stay Nothing unless a caller or the
        ''' deserializer assigns them, so readers must check for Nothing before using their
        ''' contents.
        ''' </summary>
        Private activityHistoriesField As QueryResult

        Private attachedContentDocumentsField As QueryResult

        Private attachmentsField As QueryResult

        Private caseCommentsField As QueryResult

        Private caseContactRolesField As QueryResult

        Private caseNumberField As String

        Private caseSolutionsField As QueryResult

        Private casesField As QueryResult

        ''' <summary>
        ''' This field works with closedDateFieldSpecified. The flag, not HasValue, decides whether
        ''' the element is written. A new Case starts with Nothing and False, so it writes no
        ''' ClosedDate element at all.
        ''' </summary>
        Private closedDateField As System.Nullable(Of Date)

        Private closedDateFieldSpecified As Boolean

        Private combinedAttachmentsField As QueryResult

        ''' <summary>
        ''' Contact and contactIdField are another nested-object and Id pair. They are stored and
        ''' changed independently, just like the Account pair.
        ''' </summary>
        Private contactField As Contact

        Private contactIdField As String

        Private createdByField As User

        Private createdByIdField As String

        Private createdDateField As System.Nullable(Of Date)

        Private createdDateFieldSpecified As Boolean

        Private descriptionField As String

        Private eventsField As QueryResult

        Private feedSubscriptionsForEntityField As QueryResult

        Private feedsField As QueryResult

        ''' <summary>
        ''' Each nullable boolean, like this one, has its own Specified field next to it, so the
        ''' value and the flag can be set in either order.
        ''' </summary>
        Private hasCommentsUnreadByOwnerField As System.Nullable(Of Boolean)

        Private hasCommentsUnreadByOwnerFieldSpecified As Boolean

        Private hasSelfServiceCommentsField As System.Nullable(Of Boolean)

        Private hasSelfServiceCommentsFieldSpecified As Boolean

        Private historiesField As QueryResult

        Private isClosedField As System.Nullable(Of Boolean)

        Private isClosedFieldSpecified As Boolean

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

        Private openActivitiesField As QueryResult

        Private originField As String

        ''' <summary>
        ''' Unlike CreatedBy and LastModifiedBy, which are typed User, the owner reference is typed
        ''' Name. An Owner element is therefore read into an instance of that type.
        ''' </summary>
        Private ownerField As Name

        Private ownerIdField As String

        Private priorityField As String

        Private processInstancesField As QueryResult

        Private processStepsField As QueryResult

        Private reasonField As String

        Private sharesField As QueryResult

        Private solutionsField As QueryResult

        Private statusField As String

        Private subjectField As String

        Private suppliedCompanyField As String

        Private suppliedEmailField As String

        Private suppliedNameField As String

        Private suppliedPhoneField As String

        ''' <summary>
        ''' Last of the ten Nullable fields in Case. Each of them has a matching Specified Boolean.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)

        Private systemModstampFieldSpecified As Boolean

        Private tasksField As QueryResult

        Private teamMembersField As QueryResult

        Private teamTemplateRecordsField As QueryResult

        Private typeField As String

        ''' <summary>
        ''' Single nested object rather than a QueryResult. Like the other nested references, it
        ''' stays Nothing unless it is assigned.
        ''' </summary>
        Private userRecordAccessField As UserRecordAccess

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Account() As Account
            Get
                ' Returns the stored reference itself. Changes made to the returned Account alter
                ' this record's nested object without passing through this setter, so no
                ' notification is raised for them.
                Return Me.accountField
            End Get
            Set
                ' The field is assigned before the notification call, so anything
                ' RaisePropertyChanged triggers that reads Account already sees the new object.
                Me.accountField = value
                ' The compiler does not check this name string. If the property is renamed without
                ' editing the literal, the notification will carry a name that no property has.
                Me.RaisePropertyChanged("Account")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AccountId() As String
            Get
                ' Reads only the Id string. It says nothing about whether Account is set or refers
                ' to the same record.
                Return Me.accountIdField
            End Get
            Set
                ' Assigning AccountId does not clear or replace Account. To avoid sending an Id
                ' and a nested object that disagree, change both together.
                Me.accountIdField = value
                Me.RaisePropertyChanged("AccountId")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ActivityHistories() As QueryResult
            Get
                ' Order 2 places this element after AccountId. Once any member of a class uses
                ' Order, the XmlSerializer requires an explicit Order on every serialized member,
                ' so any new property here needs an unused Order value.
                Return Me.activityHistoriesField
            End Get
            Set
                ' There is no equality check before the notification. Reassigning the same
                ' QueryResult instance still raises a change for ActivityHistories.
                Me.activityHistoriesField = value
                Me.RaisePropertyChanged("ActivityHistories")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                Return Me.attachedContentDocumentsField
            End Get
            Set
                Me.attachedContentDocumentsField = value
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Attachments() As QueryResult
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
                Me.RaisePropertyChanged("Attachments")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CaseComments() As QueryResult
            Get
                ' With IsNullable true, a CaseComments value of Nothing is written as an element
                ' marked xsi:nil instead of being left out.
                Return Me.caseCommentsField
            End Get
            Set
                Me.caseCommentsField = value
                Me.RaisePropertyChanged("CaseComments")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property CaseContactRoles() As QueryResult
            Get
                ' Returns Nothing for a new Case. Values appear only after assignment or
                ' deserialization of a CaseContactRoles element.
                Return Me.caseContactRolesField
            End Get
            Set
                Me.caseContactRolesField = value
                Me.RaisePropertyChanged("CaseContactRoles")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property CaseNumber() As String
            Get
                ' CaseNumber is a plain string with no format check. Whatever text is assigned is
                ' stored and serialized as given.
                Return Me.caseNumberField
            End Get
            Set
                Me.caseNumberField = value
                Me.RaisePropertyChanged("CaseNumber")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property CaseSolutions() As QueryResult
            Get
                ' Order 8 keeps CaseSolutions between CaseNumber and Cases. Renumbering would
                ' change the element sequence that readers of the XML receive.
                Return Me.caseSolutionsField
            End Get
            Set
                Me.caseSolutionsField = value
                Me.RaisePropertyChanged("CaseSolutions")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property Cases() As QueryResult
            Get
                ' Like every QueryResult property here, this getter hands back the shared
                ' instance, not a copy.
                Return Me.casesField
            End Get
            Set
                Me.casesField = value
                Me.RaisePropertyChanged("Cases")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property ClosedDate() As System.Nullable(Of Date)
            Get
                ' May return a value while ClosedDateSpecified is False. In that case the date is
                ' kept in memory but left out of the serialized output.
                Return Me.closedDateField
            End Get
            Set
                ' Setting ClosedDate leaves ClosedDateSpecified unchanged. For example, if a date
                ' is assigned to a new Case and the Case is then serialized, no ClosedDate element
                ' appears until the flag is also set to True.
                Me.closedDateField = value
                Me.RaisePropertyChanged("ClosedDate")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClosedDateSpecified() As Boolean
            Get
                ' XmlIgnore stops this flag from becoming an element of its own. The serializer
                ' finds it by the name pattern ClosedDate plus Specified, and sets it to True when
                ' it reads a ClosedDate element.
                Return Me.closedDateFieldSpecified
            End Get
            Set
                ' If this is set to True while ClosedDate is still Nothing, the serializer writes
                ' a nil ClosedDate element rather than omitting it, because IsNullable is true on
                ' that property.
                Me.closedDateFieldSpecified = value
                Me.RaisePropertyChanged("ClosedDateSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property CombinedAttachments() As QueryResult
            Get
                ' Order 11 directly follows ClosedDate's 10. The Specified flags take no Order, so
                ' they never consume a number in the sequence.
                Return Me.combinedAttachmentsField
            End Get
            Set
                Me.combinedAttachmentsField = value
                Me.RaisePropertyChanged("CombinedAttachments")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property Contact() As Contact
            Get
                ' Returns the nested Contact as stored. Its ContactId counterpart is not
                ' consulted.
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
                Me.RaisePropertyChanged("Contact")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property ContactId() As String
            Get
                ' Order 13 follows Contact's 12. Each nested-object and Id pair in Case sits in
                ' adjacent positions.
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
                Me.RaisePropertyChanged("ContactId")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property CreatedBy() As User
            Get
                ' Typed User, like LastModifiedBy. Both are independent of their Id strings,
                ' CreatedById and LastModifiedById.
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                ' Same rule as ClosedDate: the value is written only while CreatedDateSpecified is
                ' True.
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
                ' Set to True by the serializer when a CreatedDate element is read. A caller
                ' building a Case by hand must set it to send CreatedDate.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property Description() As String
            Get
                ' A Description of Nothing is written as an xsi:nil element, not skipped. String
                ' properties have no Specified flag, so Nothing is their only way to mark a
                ' missing value.
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property Events() As QueryResult
            Get
                ' Order 18 sits between Description and FeedSubscriptionsForEntity. The numbers
                ' stay contiguous from 0 to 52 across the element properties.
                Return Me.eventsField
            End Get
            Set
                Me.eventsField = value
                Me.RaisePropertyChanged("Events")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property FeedSubscriptionsForEntity() As QueryResult
            Get
                Return Me.feedSubscriptionsForEntityField
            End Get
            Set
                Me.feedSubscriptionsForEntityField = value
                Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property Feeds() As QueryResult
            Get
                Return Me.feedsField
            End Get
            Set
                Me.feedsField = value
                Me.RaisePropertyChanged("Feeds")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property HasCommentsUnreadByOwner() As System.Nullable(Of Boolean)
            Get
                ' Takes three states, and together with its flag gives three outcomes. If the flag
                ' is False, the element is omitted. If the flag is True and the value is Nothing,
                ' a nil element is written. Otherwise true or false text is written.
                Return Me.hasCommentsUnreadByOwnerField
            End Get
            Set
                Me.hasCommentsUnreadByOwnerField = value
                Me.RaisePropertyChanged("HasCommentsUnreadByOwner")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HasCommentsUnreadByOwnerSpecified() As Boolean
            Get
                Return Me.hasCommentsUnreadByOwnerFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, separate from the one for
                ' HasCommentsUnreadByOwner. Listeners keyed on the value name do not see flag
                ' changes.
                Me.hasCommentsUnreadByOwnerFieldSpecified = value
                Me.RaisePropertyChanged("HasCommentsUnreadByOwnerSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property HasSelfServiceComments() As System.Nullable(Of Boolean)
            Get
                ' Like HasCommentsUnreadByOwner, this boolean is sent only when its Specified flag
                ' is True.
                Return Me.hasSelfServiceCommentsField
            End Get
            Set
                Me.hasSelfServiceCommentsField = value
                Me.RaisePropertyChanged("HasSelfServiceComments")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HasSelfServiceCommentsSpecified() As Boolean
            Get
                Return Me.hasSelfServiceCommentsFieldSpecified
            End Get
            Set
                Me.hasSelfServiceCommentsFieldSpecified = value
                Me.RaisePropertyChanged("HasSelfServiceCommentsSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property Histories() As QueryResult
            Get
                ' Order 23. Adding a property between Histories and IsClosed would require
                ' renumbering every later Order value in Case.
                Return Me.historiesField
            End Get
            Set
                Me.historiesField = value
                Me.RaisePropertyChanged("Histories")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property IsClosed() As System.Nullable(Of Boolean)
            Get
                ' A value of False with IsClosedSpecified True writes false explicitly, whereas
                ' leaving the flag False sends no IsClosed element at all.
                Return Me.isClosedField
            End Get
            Set
                Me.isClosedField = value
                Me.RaisePropertyChanged("IsClosed")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsClosedSpecified() As Boolean
            Get
                Return Me.isClosedFieldSpecified
            End Get
            Set
                ' The flag is stored without looking at IsClosed, so any combination of flag and
                ' value is allowed.
                Me.isClosedFieldSpecified = value
                Me.RaisePropertyChanged("IsClosedSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                ' Holds the value as given. Nothing in this class acts on it.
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
                ' Defaults to False, so IsDeleted is not serialized unless the caller sets this
                ' flag or the value was read from XML.
                Return Me.isDeletedFieldSpecified
            End Get
            Set
                Me.isDeletedFieldSpecified = value
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property LastModifiedBy() As User
            Get
                ' Typed User. Its Id string, LastModifiedById, is the next element at Order 27.
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                ' Sent only while LastModifiedDateSpecified is True. Both start at their defaults,
                ' Nothing and False.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property LastReferencedDate() As System.Nullable(Of Date)
            Get
                ' Order 29. Like the other dates, it needs its flag set before it appears in
                ' output.
                Return Me.lastReferencedDateField
            End Get
            Set
                Me.lastReferencedDateField = value
                Me.RaisePropertyChanged("LastReferencedDate")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastReferencedDateSpecified() As Boolean
            Get
                Return Me.lastReferencedDateFieldSpecified
            End Get
            Set
                ' Each Specified setter raises a notification under its own name ending in
                ' Specified.
                Me.lastReferencedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastReferencedDateSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property LastViewedDate() As System.Nullable(Of Date)
            Get
                ' Order 30 is the last of the date values before the QueryResult at 31.
                Return Me.lastViewedDateField
            End Get
            Set
                Me.lastViewedDateField = value
                Me.RaisePropertyChanged("LastViewedDate")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property OpenActivities() As QueryResult
            Get
                ' OpenActivities is a QueryResult, so it has no Specified flag. Nothing is written
                ' as nil.
                Return Me.openActivitiesField
            End Get
            Set
                Me.openActivitiesField = value
                Me.RaisePropertyChanged("OpenActivities")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property Origin() As String
            Get
                ' Origin is stored as free text. No list of allowed values is checked here.
                Return Me.originField
            End Get
            Set
                Me.originField = value
                Me.RaisePropertyChanged("Origin")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property Owner() As Name
            Get
                ' Returns the Name-typed owner reference. OwnerId is kept in a separate field and
                ' is not derived from it.
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property OwnerId() As String
            Get
                Return Me.ownerIdField
            End Get
            Set
                ' Setting OwnerId does not touch Owner, so the caller must keep the two
                ' consistent.
                Me.ownerIdField = value
                Me.RaisePropertyChanged("OwnerId")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property Priority() As String
            Get
                ' Priority is free text like Status and Type. The class accepts any string,
                ' including an empty one.
                Return Me.priorityField
            End Get
            Set
                Me.priorityField = value
                Me.RaisePropertyChanged("Priority")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property ProcessInstances() As QueryResult
            Get
                ' Orders 36 and 37 keep ProcessInstances and ProcessSteps adjacent in the output.
                Return Me.processInstancesField
            End Get
            Set
                Me.processInstancesField = value
                Me.RaisePropertyChanged("ProcessInstances")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property ProcessSteps() As QueryResult
            Get
                Return Me.processStepsField
            End Get
            Set
                Me.processStepsField = value
                Me.RaisePropertyChanged("ProcessSteps")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property Reason() As String
            Get
                ' Reason is stored and serialized exactly as assigned.
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
                Me.RaisePropertyChanged("Reason")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
        Public Property Shares() As QueryResult
            Get
                ' Shares holds a QueryResult reference. Reading it after deserialization gives
                ' whatever the XML supplied, or Nothing if the element was absent.
                Return Me.sharesField
            End Get
            Set
                Me.sharesField = value
                Me.RaisePropertyChanged("Shares")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property Solutions() As QueryResult
            Get
                Return Me.solutionsField
            End Get
            Set
                Me.solutionsField = value
                Me.RaisePropertyChanged("Solutions")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
        Public Property Status() As String
            Get
                ' Status is independent of IsClosed. Setting one does not change the other.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
        Public Property Subject() As String
            Get
                ' A Subject of Nothing is written as a nil element because of IsNullable.
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
                Me.RaisePropertyChanged("Subject")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
        Public Property SuppliedCompany() As String
            Get
                ' The four Supplied string properties take Orders 43 to 46 in a row, and each has
                ' no validation.
                Return Me.suppliedCompanyField
            End Get
            Set
                Me.suppliedCompanyField = value
                Me.RaisePropertyChanged("SuppliedCompany")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
        Public Property SuppliedEmail() As String
            Get
                Return Me.suppliedEmailField
            End Get
            Set
                ' SuppliedEmail is stored without any format check.
                Me.suppliedEmailField = value
                Me.RaisePropertyChanged("SuppliedEmail")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property SuppliedName() As String
            Get
                Return Me.suppliedNameField
            End Get
            Set
                Me.suppliedNameField = value
                Me.RaisePropertyChanged("SuppliedName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property SuppliedPhone() As String
            Get
                Return Me.suppliedPhoneField
            End Get
            Set
                Me.suppliedPhoneField = value
                Me.RaisePropertyChanged("SuppliedPhone")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                ' Last Nullable in Case. It follows the same flag rule as the other dates and
                ' booleans.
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
                ' Setting this flag to True without a SystemModstamp value writes a nil element.
                Me.systemModstampFieldSpecified = value
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
        Public Property Tasks() As QueryResult
            Get
                ' Orders 48 to 50 are three QueryResult properties in a row: Tasks, TeamMembers
                ' and TeamTemplateRecords.
                Return Me.tasksField
            End Get
            Set
                Me.tasksField = value
                Me.RaisePropertyChanged("Tasks")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
        Public Property TeamMembers() As QueryResult
            Get
                Return Me.teamMembersField
            End Get
            Set
                Me.teamMembersField = value
                Me.RaisePropertyChanged("TeamMembers")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
        Public Property TeamTemplateRecords() As QueryResult
            Get
                Return Me.teamTemplateRecordsField
            End Get
            Set
                Me.teamTemplateRecordsField = value
                Me.RaisePropertyChanged("TeamTemplateRecords")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
        Public Property Type() As String
            Get
                ' Type is an ordinary string property at Order 51.
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                ' Order 52 is the highest in Case, so a property added after it would take 53.
                ' Case has 53 element properties and 10 Specified flags outside the sequence.
                Return Me.userRecordAccessField
            End Get
            Set
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Case team template record. It uses the same attributes, storage, notification and Specified
    ''' conventions as Case, but has only nine element properties, ordered 0 to 8, and three
    ''' Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class CaseTeamTemplate
        Inherits sObject

        ''' <summary>
        ''' The CreatedBy and createdByIdField pair is not synchronized, just as in Case.
        ''' </summary>
        Private createdByField As User

        Private createdByIdField As String

        ''' <summary>
        ''' This date is serialized only while createdDateFieldSpecified is True.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)

        Private createdDateFieldSpecified As Boolean

        Private descriptionField As String

        Private lastModifiedByField As User

        Private lastModifiedByIdField As String

        Private lastModifiedDateField As System.Nullable(Of Date)

        Private lastModifiedDateFieldSpecified As Boolean

        ''' <summary>
        ''' The only text field here besides the description and the Id strings.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' Last of the three Nullable fields in this class, each paired with a Specified Boolean.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)

        Private systemModstampFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As User
            Get
                ' Order numbering restarts at 0 in this class, so these values are unrelated to
                ' the Order numbers in Case.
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
                ' Assigning CreatedById leaves CreatedBy as it was.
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
                ' Setting the date does not set CreatedDateSpecified. Both are needed for the
                ' element to be written.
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
                ' Set to True by the serializer when a CreatedDate element is read.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Description() As String
            Get
                ' A Description of Nothing is written as a nil element at Order 3.
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                ' As in every setter, the field is updated before the notification, so handlers
                ' read the new User.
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
                ' Kept in memory but left out of the output while LastModifiedDateSpecified is
                ' False.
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
                ' Name here is a plain String property, not the Name type used by Case.Owner.
                Return Me.nameField
            End Get
            Set
                ' Any string, including an empty one, is stored and serialized as given.
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                ' Order 8 is the last position in this class.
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
                ' The serializer writes SystemModstamp only while this flag is True. A nil element
                ' is written if the flag is True and the value is Nothing.
                Me.systemModstampFieldSpecified = value
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
    End Class

End Namespace
