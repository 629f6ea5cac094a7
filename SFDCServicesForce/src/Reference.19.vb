' Two record classes, kittinganken__c and Customer__c, are mapped onto elements in the
' urn:sobject.enterprise.soap.sforce.com namespace so that XmlSerializer can read and write them
' inside SOAP payloads. Both inherit sObject. Each value is held in a private backing field and
' exposed through a property whose setter first stores the value and then calls the inherited
' RaisePropertyChanged with the property's name. Nullable value-type fields have a Boolean
' ...Specified companion that XmlSerializer checks before it writes the element. The classes refer
' to each other: kittinganken__c.customerName__r holds a Customer__c, and
' Customer__c.ankenkanriuj73__r holds a QueryResult.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' The XmlType namespace applies to every element this class writes. DebuggerStepThrough makes the
''' debugger step over these accessors. Each XmlElement below has an Order value, and they run from
''' 0 to 37 without gaps. XmlSerializer rejects a type if some of its serialized members have an
''' Order and others don't, so any property added here needs its own unused Order number.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class kittinganken__c
    Inherits sObject
    
    ''' <summary>
    ''' Each QueryResult field holds a nested collection that travels as one element. Nothing is the
    ''' default state. Because the property is marked IsNullable true, Nothing is written as an
    ''' element with xsi:nil="true" rather than being left out.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' This User object and createdByIdField below are stored separately. No code here keeps them
    ''' consistent, so setting one leaves the other unchanged.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' This Nullable(Of Date) is paired with createdDateFieldSpecified. Both start as Nothing and
    ''' False, so by default the element is not emitted.
    ''' </summary>
    Private createdDateField As Global.System.Nullable(Of Date)
    
    '''<remarks/>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike Customer__c, this class also has historiesField, which holds Order 7. That is why its
    ''' later Order values run one higher than the matching members in Customer__c.
    ''' </summary>
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' Three states are possible: Nothing, True or False. Whether any of them is written depends on
    ''' isDeletedFieldSpecified, not on the value.
    ''' </summary>
    Private isDeletedField As Global.System.Nullable(Of Boolean)
    
    '''<remarks/>
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like the created pair above, lastModifiedByField and lastModifiedByIdField are independent
    ''' stores.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As Global.System.Nullable(Of Date)
    
    '''<remarks/>
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' This field and the lastViewed and systemModstamp fields below use the same Nullable(Of Date)
    ''' plus Specified flag pattern as createdDateField.
    ''' </summary>
    Private lastReferencedDateField As Global.System.Nullable(Of Date)
    
    '''<remarks/>
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As Global.System.Nullable(Of Date)
    
    '''<remarks/>
    Private lastViewedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' This is a QueryResult with an __r suffix, so it carries a nested result rather than a scalar
    ''' value.
    ''' </summary>
    Private lotProgressManagement_abqz__rField As QueryResult
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    ''' <summary>
    ''' The owner is typed Name, not User, and the code does not tie it to ownerIdField.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    ''' <summary>
    ''' This is a plain String. No length or format check is applied on assignment.
    ''' </summary>
    Private pJ_ExternalID__cField As String
    
    Private pJ_Name__cField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    '''<remarks/>
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' This String and customerName__rField are set through separate properties. Assigning a
    ''' Customer__c to customerName__r does not fill this field, and the reverse is also true.
    ''' </summary>
    Private customerName__cField As String
    
    Private customerName__rField As Customer__c
    
    ''' <summary>
    ''' The _hidden__c counters below are all Nullable(Of Double), each with its own Specified flag.
    ''' Values are stored unchecked, so negative, fractional, NaN or infinite values are accepted as
    ''' given.
    ''' </summary>
    Private jyuryousosu_hidden__cField As Global.System.Nullable(Of Double)
    
    '''<remarks/>
    Private jyuryousosu_hidden__cFieldSpecified As Boolean
    
    Private kakuninsosu_hidden__cField As Global.System.Nullable(Of Double)
    
    '''<remarks/>
    Private kakuninsosu_hidden__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike the Double fields around it, this is a String, so any numeric handling falls to the
    ''' caller.
    ''' </summary>
    Private modelDaisu__cField As String
    
    ''' <summary>
    ''' This field and nouhinSosuYotei__cField have the same type and flag pattern but are separate
    ''' values. Nothing relates one to the other here.
    ''' </summary>
    Private nouhinSosuJisseki__cField As Global.System.Nullable(Of Double)
    
    '''<remarks/>
    Private nouhinSosuJisseki__cFieldSpecified As Boolean
    
    Private nouhinSosuYotei__cField As Global.System.Nullable(Of Double)
    
    '''<remarks/>
    Private nouhinSosuYotei__cFieldSpecified As Boolean
    
    Private sagyotyusosu_hidden__cField As Global.System.Nullable(Of Double)
    
    '''<remarks/>
    Private sagyotyusosu_hidden__cFieldSpecified As Boolean
    
    Private setteisosu_hidden__cField As Global.System.Nullable(Of Double)
    
    '''<remarks/>
    Private setteisosu_hidden__cFieldSpecified As Boolean
    
    Private siwakesosu_hidden__cField As Global.System.Nullable(Of Double)
    
    '''<remarks/>
    Private siwakesosu_hidden__cFieldSpecified As Boolean
    
    Private syukkasosu_hidden__cField As Global.System.Nullable(Of Double)
    
    '''<remarks/>
    Private syukkasosu_hidden__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' This last field maps to the highest Order, 37, so its element comes last among this class's
    ''' own members.
    ''' </summary>
    Private tokkijikou__cField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' The getter returns the stored reference itself. A caller that changes the returned
            ' QueryResult changes this record's state without going through the setter, so no
            ' change notification is raised.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            ' The field is assigned before notification, so anything that reads the property
            ' during RaisePropertyChanged already sees the new value.
            Me.attachedContentDocumentsField = value
            ' Notification is raised on every assignment, even when the new value equals the old
            ' one, because no comparison is made. The name literal must match the property name,
            ' so a rename needs both updated.
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedBy() As User
        Get
            ' Returns the cached User exactly as assigned or deserialized. It is not looked up
            ' from CreatedById.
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
            ' A String id is a reference type, so it has no Specified companion. Nothing here
            ' serializes as a nil element.
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedDate() As Global.System.Nullable(Of Date)
        Get
            ' The getter returns the value whether or not CreatedDateSpecified is set, so a value
            ' can be readable here and still be left out of the XML.
            Return Me.createdDateField
        End Get
        Set
            ' Assigning a date does not set CreatedDateSpecified. For example, if CreatedDate is
            ' set to a date but the flag stays False, XmlSerializer omits the element entirely. If
            ' the flag is True and the value is Nothing, it writes a nil element.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer finds
            ' it by the name pattern CreatedDate plus Specified, so renaming either property
            ' breaks that link.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Changing the flag raises its own notification, separate from the CreatedDate
            ' notification.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property IsDeleted() As Global.System.Nullable(Of Boolean)
        Get
            ' Returns Nothing until a value is assigned or read from XML. Callers testing it as a
            ' Boolean must handle that case.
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
            ' Set this to True whenever IsDeleted must be sent, including when it is False.
            ' Otherwise a False value and an absent value look the same on the wire, because
            ' neither is written.
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
        Get
            ' Holds Order 11 here but Order 10 in Customer__c, since the extra Histories member
            ' comes first in this class.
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
            ' As with every Specified setter here, this is independent of LastModifiedDate, so the
            ' caller must set both in the order it prefers.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastReferencedDate() As Global.System.Nullable(Of Date)
        Get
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
            Me.lastReferencedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastReferencedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property LastViewedDate() As Global.System.Nullable(Of Date)
        Get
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property LotProgressManagement_abqz__r() As QueryResult
        Get
            ' Assigning Nothing clears the nested result and, when serialized, produces a nil
            ' element for it.
            Return Me.lotProgressManagement_abqz__rField
        End Get
        Set
            Me.lotProgressManagement_abqz__rField = value
            Me.RaisePropertyChanged("LotProgressManagement_abqz__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property Name() As String
        Get
            ' Name is a plain String with no trimming or validation. An empty string is written as
            ' an empty element, and Nothing as a nil element.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property Owner() As Name
        Get
            ' Reads the Name-typed owner as stored. It is not derived from OwnerId.
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property PJ_ExternalID__c() As String
        Get
            ' Returns the external id text unchanged.
            Return Me.pJ_ExternalID__cField
        End Get
        Set
            Me.pJ_ExternalID__cField = value
            Me.RaisePropertyChanged("PJ_ExternalID__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property PJ_Name__c() As String
        Get
            Return Me.pJ_Name__cField
        End Get
        Set
            Me.pJ_Name__cField = value
            Me.RaisePropertyChanged("PJ_Name__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
        Get
            ' Like the other timestamps, this reaches XML only when SystemModstampSpecified is
            ' True.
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
            ' Clearing this flag suppresses the element even when SystemModstamp still holds a
            ' date.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' UserRecordAccess shares its name with its type, so inside this class the property
            ' name and the type name read the same.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property customerName__c() As String
        Get
            ' The id-style String half of the customerName pair. The paired property below holds a
            ' full Customer__c object.
            Return Me.customerName__cField
        End Get
        Set
            Me.customerName__cField = value
            Me.RaisePropertyChanged("customerName__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property customerName__r() As Customer__c
        Get
            Return Me.customerName__rField
        End Get
        Set
            ' Storing a Customer__c here does not copy its values into customerName__c. A caller
            ' that needs both must set both.
            Me.customerName__rField = value
            Me.RaisePropertyChanged("customerName__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property jyuryousosu_hidden__c() As Global.System.Nullable(Of Double)
        Get
            Return Me.jyuryousosu_hidden__cField
        End Get
        Set
            ' For example, assigning 12.0 without setting jyuryousosu_hidden__cSpecified to True
            ' leaves the element out of the output. The stored 12.0 is still returned by the
            ' getter.
            Me.jyuryousosu_hidden__cField = value
            Me.RaisePropertyChanged("jyuryousosu_hidden__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property jyuryousosu_hidden__cSpecified() As Boolean
        Get
            Return Me.jyuryousosu_hidden__cFieldSpecified
        End Get
        Set
            ' XmlSerializer sets this to True when it reads the matching element, so after
            ' deserialization it shows which counters were present.
            Me.jyuryousosu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("jyuryousosu_hidden__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property kakuninsosu_hidden__c() As Global.System.Nullable(Of Double)
        Get
            Return Me.kakuninsosu_hidden__cField
        End Get
        Set
            Me.kakuninsosu_hidden__cField = value
            Me.RaisePropertyChanged("kakuninsosu_hidden__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kakuninsosu_hidden__cSpecified() As Boolean
        Get
            ' The same flag rule applies here as for every _hidden__c counter.
            Return Me.kakuninsosu_hidden__cFieldSpecified
        End Get
        Set
            Me.kakuninsosu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("kakuninsosu_hidden__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property modelDaisu__c() As String
        Get
            ' Returns the text exactly as stored. A reference type, so it has no Specified flag.
            Return Me.modelDaisu__cField
        End Get
        Set
            Me.modelDaisu__cField = value
            Me.RaisePropertyChanged("modelDaisu__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property nouhinSosuJisseki__c() As Global.System.Nullable(Of Double)
        Get
            Return Me.nouhinSosuJisseki__cField
        End Get
        Set
            ' Values stay Double, so a whole-number count such as 3 comes back as 3.0. Converting
            ' it to an Integer needs an explicit conversion under Option Strict On.
            Me.nouhinSosuJisseki__cField = value
            Me.RaisePropertyChanged("nouhinSosuJisseki__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nouhinSosuJisseki__cSpecified() As Boolean
        Get
            Return Me.nouhinSosuJisseki__cFieldSpecified
        End Get
        Set
            Me.nouhinSosuJisseki__cFieldSpecified = value
            Me.RaisePropertyChanged("nouhinSosuJisseki__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property nouhinSosuYotei__c() As Global.System.Nullable(Of Double)
        Get
            Return Me.nouhinSosuYotei__cField
        End Get
        Set
            ' Stored separately from nouhinSosuJisseki__c. Setting one does not affect the other
            ' or either Specified flag.
            Me.nouhinSosuYotei__cField = value
            Me.RaisePropertyChanged("nouhinSosuYotei__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nouhinSosuYotei__cSpecified() As Boolean
        Get
            Return Me.nouhinSosuYotei__cFieldSpecified
        End Get
        Set
            Me.nouhinSosuYotei__cFieldSpecified = value
            Me.RaisePropertyChanged("nouhinSosuYotei__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property sagyotyusosu_hidden__c() As Global.System.Nullable(Of Double)
        Get
            ' Follows the same getter pattern: the value is returned regardless of its Specified
            ' flag.
            Return Me.sagyotyusosu_hidden__cField
        End Get
        Set
            Me.sagyotyusosu_hidden__cField = value
            Me.RaisePropertyChanged("sagyotyusosu_hidden__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sagyotyusosu_hidden__cSpecified() As Boolean
        Get
            Return Me.sagyotyusosu_hidden__cFieldSpecified
        End Get
        Set
            Me.sagyotyusosu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("sagyotyusosu_hidden__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property setteisosu_hidden__c() As Global.System.Nullable(Of Double)
        Get
            Return Me.setteisosu_hidden__cField
        End Get
        Set
            ' Assigning Nothing while the Specified flag is True produces a nil element. Assigning
            ' Nothing while the flag is False writes nothing.
            Me.setteisosu_hidden__cField = value
            Me.RaisePropertyChanged("setteisosu_hidden__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property setteisosu_hidden__cSpecified() As Boolean
        Get
            Return Me.setteisosu_hidden__cFieldSpecified
        End Get
        Set
            Me.setteisosu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("setteisosu_hidden__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property siwakesosu_hidden__c() As Global.System.Nullable(Of Double)
        Get
            Return Me.siwakesosu_hidden__cField
        End Get
        Set
            ' Notification fires before any caller has set the matching Specified flag. Listeners
            ' may therefore see the value change while the flag is still False.
            Me.siwakesosu_hidden__cField = value
            Me.RaisePropertyChanged("siwakesosu_hidden__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property siwakesosu_hidden__cSpecified() As Boolean
        Get
            Return Me.siwakesosu_hidden__cFieldSpecified
        End Get
        Set
            Me.siwakesosu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("siwakesosu_hidden__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property syukkasosu_hidden__c() As Global.System.Nullable(Of Double)
        Get
            Return Me.syukkasosu_hidden__cField
        End Get
        Set
            ' Holds Order 36, just before tokkijikou__c.
            Me.syukkasosu_hidden__cField = value
            Me.RaisePropertyChanged("syukkasosu_hidden__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property syukkasosu_hidden__cSpecified() As Boolean
        Get
            Return Me.syukkasosu_hidden__cFieldSpecified
        End Get
        Set
            ' Each Specified setter sends a notification named with the Specified suffix, so
            ' listeners can tell flag changes from value changes.
            Me.syukkasosu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("syukkasosu_hidden__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property tokkijikou__c() As String
        Get
            Return Me.tokkijikou__cField
        End Get
        Set
            ' Free text is stored without limits. Any length or character checks must happen
            ' before this point.
            Me.tokkijikou__cField = value
            Me.RaisePropertyChanged("tokkijikou__c")
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Customer__c
    Inherits sObject
    
    ''' <summary>
    ''' Customer__c follows the same layout as kittinganken__c but has no Histories member, so its
    ''' Order values from IsDeleted onward are one lower than the matching members there.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' The same Nullable(Of Date) plus Specified flag pattern as in kittinganken__c. Both must be
    ''' set for the date to be written.
    ''' </summary>
    Private createdDateField As Global.System.Nullable(Of Date)
    
    '''<remarks/>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' IsDeleted here has Order 7, while the same member has Order 8 in kittinganken__c, so copying
    ''' attributes between the classes would misnumber the elements.
    ''' </summary>
    Private isDeletedField As Global.System.Nullable(Of Boolean)
    
    '''<remarks/>
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As Global.System.Nullable(Of Date)
    
    '''<remarks/>
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As Global.System.Nullable(Of Date)
    
    '''<remarks/>
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As Global.System.Nullable(Of Date)
    
    '''<remarks/>
    Private lastViewedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    ''' <summary>
    ''' As in kittinganken__c, Owner is typed Name and is held apart from ownerIdField.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    '''<remarks/>
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' This QueryResult is the only collection unique to this class. It is the counterpart to
    ''' kittinganken__c.customerName__r, although nothing here fills it when a kittinganken__c
    ''' points at this record.
    ''' </summary>
    Private ankenkanriuj73__rField As QueryResult
    
    ''' <summary>
    ''' These two String fields take the last Order slots, 23 and 24.
    ''' </summary>
    Private eigyoTntName__cField As String
    
    ''' <summary>
    ''' The phone number is kept as a String, so leading zeros and symbols survive. No format check
    ''' is made.
    ''' </summary>
    Private eigyoTnt_phoneNumber__cField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the stored collection reference directly, as in kittinganken__c.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    Public Property CreatedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' As in kittinganken__c, this does not touch CreatedDateSpecified.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsDeleted() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' Nothing, True and False are all accepted. Whether the value is written depends only
            ' on IsDeletedSpecified.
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
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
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
    Public Property LastReferencedDate() As Global.System.Nullable(Of Date)
        Get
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
            Me.lastReferencedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastReferencedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastViewedDate() As Global.System.Nullable(Of Date)
        Get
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' The assignment and then the notification happen in the same order as every other
            ' setter in both classes.
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            ' Updating OwnerId does not refresh Owner.
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' The stored value is unchanged when the flag is cleared. Only serialization ignores
            ' it.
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
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property ankenkanriuj73__r() As QueryResult
        Get
            ' Returns the nested QueryResult as stored. It is Nothing unless a caller assigned it
            ' or it was read from XML.
            Return Me.ankenkanriuj73__rField
        End Get
        Set
            ' Replacing this collection raises the ankenkanriuj73__r notification, but changes
            ' made inside the returned QueryResult do not.
            Me.ankenkanriuj73__rField = value
            Me.RaisePropertyChanged("ankenkanriuj73__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property eigyoTntName__c() As String
        Get
            Return Me.eigyoTntName__cField
        End Get
        Set
            ' No trimming is applied, so surrounding spaces are sent as they are.
            Me.eigyoTntName__cField = value
            Me.RaisePropertyChanged("eigyoTntName__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property eigyoTnt_phoneNumber__c() As String
        Get
            Return Me.eigyoTnt_phoneNumber__cField
        End Get
        Set
            ' The last setter in the file follows the same store-then-notify order, with a name
            ' literal that must match the property name.
            Me.eigyoTnt_phoneNumber__cField = value
            Me.RaisePropertyChanged("eigyoTnt_phoneNumber__c")
        End Set
    End Property
End Class
