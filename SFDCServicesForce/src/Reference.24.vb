' Declares two XML-serializable record types that derive from sObject and map to elements in the
' urn:sobject.enterprise.soap.sforce.com namespace. Every public property is a plain wrapper over
' one private field, and every setter calls the inherited RaisePropertyChanged with that
' property's own name. Data moves only through XmlSerializer: the Order values fix the element
' sequence on the wire, and XmlIgnore keeps each "Specified" companion off the wire. For each
' value-typed member, the matching Specified flag decides whether its element is written, so
' callers must set the value and its flag together. The second type refers to the first through
' its Parent property, so a history element can carry a whole nested Well_Known__c record.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Record type whose child collections are QueryResult, whose lookups are User, Name or
''' UserRecordAccess objects, and whose scalars are strings or nullable dates and booleans. The
''' attributes mark it for XmlSerializer in the enterprise sobject namespace. They also allow
''' runtime serialization, and DebuggerStepThrough makes the debugger step over these accessors. It
''' has no constructor or logic of its own, so every field starts as Nothing or False until a caller
''' or the deserializer fills it.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Well_Known__c
    Inherits sObject
    
    ''' <summary>
    ''' Each QueryResult field holds one nested collection element. Being reference types, these
    ''' have no Specified companion: with IsNullable true, a Nothing value is written as an empty
    ''' element marked xsi:nil rather than being left out.
    ''' </summary>
    Private activityHistoriesField As QueryResult
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' The related record is held as a full User object, while createdByIdField holds only its
    ''' identifier string. The two are stored separately and are never cross-checked, so setting one
    ''' does not update the other.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable date paired with a Specified flag. XmlSerializer writes the element only when the
    ''' flag is True. When the flag is True and the value is Nothing, it writes a nil element.
    ''' </summary>
    Private createdDateField As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False, so a new instance omits CreatedDate from the output until a caller, or the
    ''' deserializer after reading the element, sets this flag to True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backs a property serialized with DataType "date", so only the calendar day of this value
    ''' reaches the XML and any time of day is dropped.
    ''' </summary>
    Private entry_Date__cField As Global.System.Nullable(Of Date)
    
    Private entry_Date__cFieldSpecified As Boolean
    
    Private eventsField As QueryResult
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' First of a run of nullable boolean fields, each with its own Specified flag. Each one can
    ''' therefore be absent (flag False), nil (flag True, value Nothing), or True/False (flag True,
    ''' value set).
    ''' </summary>
    Private ike__cField As Global.System.Nullable(Of Boolean)
    
    Private ike__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same three-state nullable pattern as the custom flags; its element name comes from the
    ''' IsDeleted property, not from this field.
    ''' </summary>
    Private isDeletedField As Global.System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private kato__cField As Global.System.Nullable(Of Boolean)
    
    Private kato__cFieldSpecified As Boolean
    
    Private kawa__cField As Global.System.Nullable(Of Boolean)
    
    Private kawa__cFieldSpecified As Boolean
    
    Private kuro__cField As Global.System.Nullable(Of Boolean)
    
    Private kuro__cFieldSpecified As Boolean
    
    Private lastActivityDateField As Global.System.Nullable(Of Date)
    
    Private lastActivityDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As Global.System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As Global.System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As Global.System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private mori__cField As Global.System.Nullable(Of Boolean)
    
    Private mori__cFieldSpecified As Boolean
    
    Private naka__cField As Global.System.Nullable(Of Boolean)
    
    Private naka__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string with no Specified companion, so it is always emitted: as text when set, as a
    ''' nil element when Nothing.
    ''' </summary>
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private nuno__cField As Global.System.Nullable(Of Boolean)
    
    Private nuno__cFieldSpecified As Boolean
    
    Private ono__cField As Global.System.Nullable(Of Boolean)
    
    Private ono__cFieldSpecified As Boolean
    
    Private oosu__cField As Global.System.Nullable(Of Boolean)
    
    Private oosu__cFieldSpecified As Boolean
    
    Private openActivitiesField As QueryResult
    
    ''' <summary>
    ''' Unlike createdByField and lastModifiedByField, which are User, the owner lookup is typed as
    ''' Name. A serialized owner element is read into that type, not into User.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' The four string fields from here through summary__cField follow the same rule as nameField:
    ''' they are never omitted, and Nothing becomes xsi:nil.
    ''' </summary>
    Private registrant__cField As String
    
    Private sorting__cField As String
    
    Private status__cField As String
    
    Private summary__cField As String
    
    Private suzu__cField As Global.System.Nullable(Of Boolean)
    
    Private suzu__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Serialized without a DataType, so, like CreatedDate and LastModifiedDate, it keeps its full
    ''' date and time, unlike the two date-only members.
    ''' </summary>
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private taka__cField As Global.System.Nullable(Of Boolean)
    
    Private taka__cFieldSpecified As Boolean
    
    Private tasksField As QueryResult
    
    ''' <summary>
    ''' Nested UserRecordAccess element; it has no Specified flag and follows the same nil rule as
    ''' the other reference-typed members.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    Private yama__cField As Global.System.Nullable(Of Boolean)
    
    Private yama__cFieldSpecified As Boolean
    
    Private yoshi__cField As Global.System.Nullable(Of Boolean)
    
    Private yoshi__cFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            ' The getter hands back the stored QueryResult reference itself, so changes a caller
            ' makes through it alter this record's collection without raising a change
            ' notification.
            Return Me.activityHistoriesField
        End Get
        Set
            ' The field is assigned before the notification below, so any handler that reads the
            ' property back already sees the new value.
            Me.activityHistoriesField = value
            ' The name string must stay identical to the property name; a rename that misses this
            ' literal leaves listeners matching the old name.
            Me.RaisePropertyChanged("ActivityHistories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CreatedDate() As Global.System.Nullable(Of Date)
        Get
            ' Reading returns the stored value even when CreatedDateSpecified is False, so a value
            ' can exist in memory yet never be serialized.
            Return Me.createdDateField
        End Get
        Set
            ' Assigning a date does not set CreatedDateSpecified. A caller who only writes
            ' CreatedDate = someDate still gets no CreatedDate element until CreatedDateSpecified
            ' is also set to True.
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
            ' XmlSerializer sets this flag to True when it reads a CreatedDate element. After
            ' deserialization, it therefore tells a present value, or an explicit nil, apart from
            ' an element that was never sent.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=7)>  _
    Public Property Entry_Date__c() As Global.System.Nullable(Of Date)
        Get
            ' Element uses the xs:date type. A value of 15:30 on some day serializes as just that
            ' day, and reading it back gives midnight of that day.
            Return Me.entry_Date__cField
        End Get
        Set
            Me.entry_Date__cField = value
            Me.RaisePropertyChanged("Entry_Date__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Entry_Date__cSpecified() As Boolean
        Get
            Return Me.entry_Date__cFieldSpecified
        End Get
        Set
            ' Setting this to True while Entry_Date__c is Nothing produces a nil Entry_Date__c
            ' element; leaving it False omits the element whatever the value is.
            Me.entry_Date__cFieldSpecified = value
            Me.RaisePropertyChanged("Entry_Date__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
            Me.RaisePropertyChanged("Events")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Ike__c() As Global.System.Nullable(Of Boolean)
        Get
            ' One of the nullable boolean members. Worked case: with the value True and the flag
            ' False, no element appears. With the flag True it writes true, or a nil element if
            ' the value is Nothing.
            Return Me.ike__cField
        End Get
        Set
            Me.ike__cField = value
            Me.RaisePropertyChanged("Ike__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Ike__cSpecified() As Boolean
        Get
            Return Me.ike__cFieldSpecified
        End Get
        Set
            ' Raises its own notification under the "Specified" name, separate from the one raised
            ' by Ike__c, so toggling presence and changing the value are reported as two distinct
            ' changes.
            Me.ike__cFieldSpecified = value
            Me.RaisePropertyChanged("Ike__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property IsDeleted() As Global.System.Nullable(Of Boolean)
        Get
            ' Same Specified rule applies: after deserialization, IsDeletedSpecified False means
            ' the element was absent, not that the value is False.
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
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Kato__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.kato__cField
        End Get
        Set
            Me.kato__cField = value
            Me.RaisePropertyChanged("Kato__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Kato__cSpecified() As Boolean
        Get
            Return Me.kato__cFieldSpecified
        End Get
        Set
            Me.kato__cFieldSpecified = value
            Me.RaisePropertyChanged("Kato__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Kawa__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.kawa__cField
        End Get
        Set
            Me.kawa__cField = value
            Me.RaisePropertyChanged("Kawa__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Kawa__cSpecified() As Boolean
        Get
            Return Me.kawa__cFieldSpecified
        End Get
        Set
            Me.kawa__cFieldSpecified = value
            Me.RaisePropertyChanged("Kawa__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property Kuro__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.kuro__cField
        End Get
        Set
            Me.kuro__cField = value
            Me.RaisePropertyChanged("Kuro__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Kuro__cSpecified() As Boolean
        Get
            Return Me.kuro__cFieldSpecified
        End Get
        Set
            Me.kuro__cFieldSpecified = value
            Me.RaisePropertyChanged("Kuro__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=16)>  _
    Public Property LastActivityDate() As Global.System.Nullable(Of Date)
        Get
            ' Second of the two members serialized as xs:date; its time component is lost on
            ' output, just as with Entry_Date__c.
            Return Me.lastActivityDateField
        End Get
        Set
            Me.lastActivityDateField = value
            Me.RaisePropertyChanged("LastActivityDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastActivityDateSpecified() As Boolean
        Get
            Return Me.lastActivityDateFieldSpecified
        End Get
        Set
            Me.lastActivityDateFieldSpecified = value
            Me.RaisePropertyChanged("LastActivityDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property LastModifiedBy() As User
        Get
            ' Full User object for the modifying record, held independently of LastModifiedById
            ' below.
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' Like every value-typed member here, this setter leaves LastModifiedDateSpecified
            ' untouched; set that flag as well if this date must be written.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property Mori__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.mori__cField
        End Get
        Set
            Me.mori__cField = value
            Me.RaisePropertyChanged("Mori__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Mori__cSpecified() As Boolean
        Get
            Return Me.mori__cFieldSpecified
        End Get
        Set
            Me.mori__cFieldSpecified = value
            Me.RaisePropertyChanged("Mori__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property Naka__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.naka__cField
        End Get
        Set
            Me.naka__cField = value
            Me.RaisePropertyChanged("Naka__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Naka__cSpecified() As Boolean
        Get
            Return Me.naka__cFieldSpecified
        End Get
        Set
            Me.naka__cFieldSpecified = value
            Me.RaisePropertyChanged("Naka__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property Name() As String
        Get
            ' Name has no Specified pair; a Nothing value still produces a nil element rather than
            ' an omitted one.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property Nuno__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.nuno__cField
        End Get
        Set
            Me.nuno__cField = value
            Me.RaisePropertyChanged("Nuno__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Nuno__cSpecified() As Boolean
        Get
            Return Me.nuno__cFieldSpecified
        End Get
        Set
            Me.nuno__cFieldSpecified = value
            Me.RaisePropertyChanged("Nuno__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property Ono__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.ono__cField
        End Get
        Set
            Me.ono__cField = value
            Me.RaisePropertyChanged("Ono__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Ono__cSpecified() As Boolean
        Get
            Return Me.ono__cFieldSpecified
        End Get
        Set
            Me.ono__cFieldSpecified = value
            Me.RaisePropertyChanged("Ono__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property Oosu__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.oosu__cField
        End Get
        Set
            Me.oosu__cField = value
            Me.RaisePropertyChanged("Oosu__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Oosu__cSpecified() As Boolean
        Get
            Return Me.oosu__cFieldSpecified
        End Get
        Set
            Me.oosu__cFieldSpecified = value
            Me.RaisePropertyChanged("Oosu__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
            Me.RaisePropertyChanged("OpenActivities")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property Owner() As Name
        Get
            ' Returns the Name-typed owner; code expecting a User here, as with CreatedBy, will
            ' not compile under Option Strict.
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property OwnerId() As String
        Get
            ' Identifier string kept apart from Owner; the two may disagree because nothing links
            ' them.
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            ' ProcessSteps sits at Order 34, right after ProcessInstances. Inserting a new element
            ' means giving it a slot in this sequence, and every element after it shifts.
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property Registrant__c() As String
        Get
            Return Me.registrant__cField
        End Get
        Set
            Me.registrant__cField = value
            Me.RaisePropertyChanged("Registrant__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property Sorting__c() As String
        Get
            Return Me.sorting__cField
        End Get
        Set
            Me.sorting__cField = value
            Me.RaisePropertyChanged("Sorting__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property Status__c() As String
        Get
            Return Me.status__cField
        End Get
        Set
            Me.status__cField = value
            Me.RaisePropertyChanged("Status__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property Summary__c() As String
        Get
            Return Me.summary__cField
        End Get
        Set
            Me.summary__cField = value
            Me.RaisePropertyChanged("Summary__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property Suzu__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.suzu__cField
        End Get
        Set
            Me.suzu__cField = value
            Me.RaisePropertyChanged("Suzu__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Suzu__cSpecified() As Boolean
        Get
            Return Me.suzu__cFieldSpecified
        End Get
        Set
            Me.suzu__cFieldSpecified = value
            Me.RaisePropertyChanged("Suzu__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
        Get
            ' Full date-time element, unlike the xs:date members; its presence is controlled by
            ' SystemModstampSpecified.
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
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property Taka__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.taka__cField
        End Get
        Set
            Me.taka__cField = value
            Me.RaisePropertyChanged("Taka__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Taka__cSpecified() As Boolean
        Get
            Return Me.taka__cFieldSpecified
        End Get
        Set
            Me.taka__cFieldSpecified = value
            Me.RaisePropertyChanged("Taka__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property Tasks() As QueryResult
        Get
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
            Me.RaisePropertyChanged("Tasks")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' The property shares its name with its type. Inside this class, UserRecordAccess can
            ' therefore refer to either one, depending on context.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property Yama__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.yama__cField
        End Get
        Set
            Me.yama__cField = value
            ' Highest Order value (44) among the custom flags; Yoshi__c at 45 is the last element
            ' written for this type.
            Me.RaisePropertyChanged("Yama__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Yama__cSpecified() As Boolean
        Get
            Return Me.yama__cFieldSpecified
        End Get
        Set
            Me.yama__cFieldSpecified = value
            Me.RaisePropertyChanged("Yama__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property Yoshi__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.yoshi__cField
        End Get
        Set
            Me.yoshi__cField = value
            Me.RaisePropertyChanged("Yoshi__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Yoshi__cSpecified() As Boolean
        Get
            Return Me.yoshi__cFieldSpecified
        End Get
        Set
            ' Last Specified companion; as with the others, the deserializer sets it when a
            ' Yoshi__c element, including a nil one, is read.
            Me.yoshi__cFieldSpecified = value
            Me.RaisePropertyChanged("Yoshi__cSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Well_Known__History
    Inherits sObject
    
    ''' <summary>
    ''' First field of Well_Known__History, a second sObject type in the same namespace and with the
    ''' same accessor pattern. Here the creator lookup is typed as Name, not User as on
    ''' Well_Known__c.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As Global.System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string element at Order 3. With no Specified flag, it is written as nil when Nothing.
    ''' </summary>
    Private fieldField As String
    
    ''' <summary>
    ''' Nullable boolean with its own Specified flag, so it has the same three states as on
    ''' Well_Known__c.
    ''' </summary>
    Private isDeletedField As Global.System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed as Object, so XmlSerializer writes an xsi:type attribute naming the runtime type of
    ''' whatever value is stored. Values of types it does not know about cause serialization to
    ''' fail.
    ''' </summary>
    Private newValueField As Object
    
    ''' <summary>
    ''' Same Object typing as newValueField; the old and new values need not share a runtime type.
    ''' </summary>
    Private oldValueField As Object
    
    ''' <summary>
    ''' Holds a whole nested Well_Known__c, so serializing a history entry also writes every
    ''' populated member of that record. The nested record follows the same Specified rules.
    ''' </summary>
    Private parentField As Well_Known__c
    
    ''' <summary>
    ''' Identifier kept apart from the Parent object; nothing here keeps the two in step.
    ''' </summary>
    Private parentIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As Name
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
    Public Property CreatedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            ' As on Well_Known__c, setting CreatedDate here does not set CreatedDateSpecified, so
            ' the date is omitted from the output until that flag is True.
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
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("Field")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDeleted() As Global.System.Nullable(Of Boolean)
        Get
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
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property NewValue() As Object
        Get
            ' Returns whatever runtime object was stored or deserialized. When an incoming element
            ' lacks type information, the deserialized object may not be a simple scalar, so
            ' callers should check its type before casting.
            Return Me.newValueField
        End Get
        Set
            Me.newValueField = value
            Me.RaisePropertyChanged("NewValue")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As Well_Known__c
        Get
            ' Returns the nested record by reference; editing its members raises notifications on
            ' that record, not on this history entry.
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            ' Last element (Order 8) of the history type; a new element added after it would take
            ' Order 9.
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class
