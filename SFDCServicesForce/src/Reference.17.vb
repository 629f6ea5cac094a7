' Two XML-serializable record classes for the urn:sobject.enterprise.soap.sforce.com namespace:
' option_setting__c holds one setting record with its related records, and option_setting__History
' holds one change entry that points back to such a record. Every property reads and writes a
' private backing field, and each setter stores the value first and then passes the property's
' name to the inherited RaisePropertyChanged. Each Nullable value member has a companion
' ...Specified flag that XmlSerializer checks before writing the element, so callers must set
' both. The Order numbers on the XmlElement attributes fix the sequence in which each class's
' elements are written.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class option_setting__c
    Inherits sObject
    
    ''' <summary>
    ''' Child-relationship members like this one are typed QueryResult and stay Nothing until a
    ''' caller or deserialization assigns them. Because of IsNullable:=true on the property, a
    ''' Nothing value is written as an element marked xsi:nil rather than being left out.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' The User object and the Id string in createdByIdField are stored independently, and nothing
    ''' in this class keeps them consistent when only one of them is assigned.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Dates are held as Nullable(Of Date) so that "no value" can be told apart from a default
    ''' date; whether the element is sent at all is decided by createdDateFieldSpecified, not by
    ''' this field.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer writes CreatedDate only when this flag is True, and sets it to True when it
    ''' reads a CreatedDate element. It defaults to False, so a date assigned without also setting
    ''' the flag is silently left out of the XML.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' Same value-plus-flag pattern as createdDateField: a Nullable(Of Boolean) whose presence on
    ''' the wire is governed by isDeletedFieldSpecified.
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
    ''' Reference-typed members such as this String have no Specified flag, so they are always
    ''' written: a Nothing value becomes an xsi:nil element.
    ''' </summary>
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' Follows the same Nullable-plus-Specified rule as the other audit dates; assigning it alone
    ''' does not cause it to be sent.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' Each custom relation comes as a pair, a String in a __c field and a typed object in the
    ''' matching __r field (here tanka__c). The two are separate fields, so setting one never fills
    ''' in or clears the other.
    ''' </summary>
    Private bposvc__cField As String
    
    Private bposvc__rField As tanka__c
    
    Private bposvc_c__cField As String
    
    ''' <summary>
    ''' Typed BPO_Price__c, while bposvc__rField is typed tanka__c; the two relation pairs point at
    ''' different record types even though their names are alike.
    ''' </summary>
    Private bposvc_c__rField As BPO_Price__c
    
    Private bposvc_label__cField As String
    
    ''' <summary>
    ''' A second pair with the same types as bposvc__cField and bposvc__rField. It is stored
    ''' separately, so reading one pair says nothing about the other.
    ''' </summary>
    Private bposvc_new__cField As String
    
    Private bposvc_new__rField As tanka__c
    
    Private bposvc_new_c__cField As String
    
    Private bposvc_new_c__rField As BPO_Price__c
    
    ''' <summary>
    ''' Backs a property serialized with DataType:="date", so only the calendar date reaches the XML
    ''' and any time of day stored here is dropped when written.
    ''' </summary>
    Private change_date__cField As System.Nullable(Of Date)
    
    Private change_date__cFieldSpecified As Boolean
    
    Private end_date__cField As System.Nullable(Of Date)
    
    Private end_date__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Distinct from isDeletedField above: a custom member with its own Specified flag, and neither
    ''' one is derived from the other.
    ''' </summary>
    Private isDelete__cField As System.Nullable(Of Boolean)
    
    Private isDelete__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' String half of the kokyaku relation; kokyaku__rField holds the typed kokyaku__c object, and
    ''' both must be assigned if both are to be sent.
    ''' </summary>
    Private kokyaku__cField As String
    
    Private kokyaku__rField As kokyaku__c
    
    ''' <summary>
    ''' Another date-only member paired with a Specified flag; nothing here relates it to
    ''' end_date__cField.
    ''' </summary>
    Private start_date__cField As System.Nullable(Of Date)
    
    Private start_date__cFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the stored reference itself, so changes made through the returned
            ' QueryResult affect this record without raising any change notification.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            ' The field is assigned before the notification so that any handler reading
            ' AttachedContentDocuments sees the new value. Swapping these two lines would give
            ' handlers the old one.
            Me.attachedContentDocumentsField = value
            ' The notification is raised on every assignment, even when the new value equals the
            ' old one, because the setter does no comparison.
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
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' May return Nothing. Callers should check HasValue, since reading .Value on an empty
            ' Nullable throws InvalidOperationException.
            Return Me.createdDateField
        End Get
        Set
            ' Setting the date does not touch CreatedDateSpecified. If a caller assigns a date but
            ' leaves the flag False, XmlSerializer writes no CreatedDate element.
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
            ' Changing the flag raises its own notification under the name "CreatedDateSpecified",
            ' separate from the one raised by the CreatedDate setter.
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
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            ' Nullable(Of Boolean), so three states are possible: True, False or Nothing. Only
            ' IsDeletedSpecified decides whether any of them is serialized.
            Return Me.isDeletedField
        End Get
        Set
            ' Assigning False here still requires IsDeletedSpecified = True to be sent. Otherwise
            ' the element is left out entirely, not sent as false.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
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
    Public Property LastViewedDate() As System.Nullable(Of Date)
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
    Public Property Name() As String
        Get
            ' Has no Specified companion, so it is always written. With Nothing it appears as an
            ' xsi:nil element, and with an empty string it appears as an empty element.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Like the other audit dates, this is read back from XML with its Specified flag set
            ' to True when the element is present.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            ' Assigns the reference only. Later edits to the same UserRecordAccess object are not
            ' reported through this class's RaisePropertyChanged.
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property bposvc__c() As String
        Get
            Return Me.bposvc__cField
        End Get
        Set
            ' Changing the String here leaves bposvc__r pointing at whatever tanka__c object was
            ' assigned before, so the pair can disagree until both are set.
            Me.bposvc__cField = value
            Me.RaisePropertyChanged("bposvc__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property bposvc__r() As tanka__c
        Get
            Return Me.bposvc__rField
        End Get
        Set
            ' Both members of the pair are serialized when present, Order 21 for the String and 22
            ' for this object, so a stale object here is sent alongside a new String.
            Me.bposvc__rField = value
            Me.RaisePropertyChanged("bposvc__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property bposvc_c__c() As String
        Get
            Return Me.bposvc_c__cField
        End Get
        Set
            Me.bposvc_c__cField = value
            Me.RaisePropertyChanged("bposvc_c__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property bposvc_c__r() As BPO_Price__c
        Get
            Return Me.bposvc_c__rField
        End Get
        Set
            ' Typed BPO_Price__c. A tanka__c value cannot be assigned here, unlike bposvc__r, even
            ' though the names are alike.
            Me.bposvc_c__rField = value
            Me.RaisePropertyChanged("bposvc_c__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property bposvc_label__c() As String
        Get
            Return Me.bposvc_label__cField
        End Get
        Set
            Me.bposvc_label__cField = value
            Me.RaisePropertyChanged("bposvc_label__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property bposvc_new__c() As String
        Get
            Return Me.bposvc_new__cField
        End Get
        Set
            ' Independent of bposvc__c; setting the new-value pair does not alter the
            ' current-value pair.
            Me.bposvc_new__cField = value
            Me.RaisePropertyChanged("bposvc_new__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property bposvc_new__r() As tanka__c
        Get
            Return Me.bposvc_new__rField
        End Get
        Set
            Me.bposvc_new__rField = value
            Me.RaisePropertyChanged("bposvc_new__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property bposvc_new_c__c() As String
        Get
            Return Me.bposvc_new_c__cField
        End Get
        Set
            Me.bposvc_new_c__cField = value
            Me.RaisePropertyChanged("bposvc_new_c__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property bposvc_new_c__r() As BPO_Price__c
        Get
            Return Me.bposvc_new_c__rField
        End Get
        Set
            Me.bposvc_new_c__rField = value
            Me.RaisePropertyChanged("bposvc_new_c__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=30)>  _
    Public Property change_date__c() As System.Nullable(Of Date)
        Get
            ' After deserialization, the xs:date text becomes a Date with no time of day
            ' (midnight), because the element carries no time part.
            Return Me.change_date__cField
        End Get
        Set
            ' Because of DataType:="date", a value holding a time of day is written with its date
            ' only, so a write-then-read round trip returns midnight of that day.
            Me.change_date__cField = value
            Me.RaisePropertyChanged("change_date__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property change_date__cSpecified() As Boolean
        Get
            Return Me.change_date__cFieldSpecified
        End Get
        Set
            ' Must be True for change_date__c to be written; XmlSerializer sets it to True when it
            ' reads the element.
            Me.change_date__cFieldSpecified = value
            Me.RaisePropertyChanged("change_date__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=31)>  _
    Public Property end_date__c() As System.Nullable(Of Date)
        Get
            Return Me.end_date__cField
        End Get
        Set
            ' Accepts any value, including one earlier than start_date__c. No ordering between the
            ' two dates is checked here.
            Me.end_date__cField = value
            Me.RaisePropertyChanged("end_date__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property end_date__cSpecified() As Boolean
        Get
            Return Me.end_date__cFieldSpecified
        End Get
        Set
            Me.end_date__cFieldSpecified = value
            Me.RaisePropertyChanged("end_date__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property isDelete__c() As System.Nullable(Of Boolean)
        Get
            Return Me.isDelete__cField
        End Get
        Set
            ' Separate from the inherited-style IsDeleted property; each has its own Specified
            ' flag and its own Order position (8 and 32).
            Me.isDelete__cField = value
            Me.RaisePropertyChanged("isDelete__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property isDelete__cSpecified() As Boolean
        Get
            Return Me.isDelete__cFieldSpecified
        End Get
        Set
            Me.isDelete__cFieldSpecified = value
            Me.RaisePropertyChanged("isDelete__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property kokyaku__c() As String
        Get
            Return Me.kokyaku__cField
        End Get
        Set
            ' Changing this String leaves kokyaku__r unchanged, so callers replacing the relation
            ' should assign both.
            Me.kokyaku__cField = value
            Me.RaisePropertyChanged("kokyaku__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property kokyaku__r() As kokyaku__c
        Get
            Return Me.kokyaku__rField
        End Get
        Set
            ' Typed kokyaku__c, the same name as the String property above. In this class,
            ' kokyaku__c the property is a String and kokyaku__c the type is the related record.
            Me.kokyaku__rField = value
            Me.RaisePropertyChanged("kokyaku__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=35)>  _
    Public Property start_date__c() As System.Nullable(Of Date)
        Get
            Return Me.start_date__cField
        End Get
        Set
            ' Date-only like change_date__c and end_date__c, so any time of day is lost when
            ' written.
            Me.start_date__cField = value
            Me.RaisePropertyChanged("start_date__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property start_date__cSpecified() As Boolean
        Get
            Return Me.start_date__cFieldSpecified
        End Get
        Set
            ' Left False, start_date__c is not serialized even when it holds a date.
            Me.start_date__cFieldSpecified = value
            Me.RaisePropertyChanged("start_date__cSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class option_setting__History
    Inherits sObject
    
    ''' <summary>
    ''' Typed Name here, where option_setting__c uses User for its own CreatedBy, so values of the
    ''' two classes' CreatedBy properties are not interchangeable.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain String saying which member of the parent changed. It is not checked against the
    ''' property names of option_setting__c.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Declared Object, so XmlSerializer writes the runtime type of the assigned value with
    ''' xsi:type. Readers must test the type of what they get back, since no single type is
    ''' guaranteed.
    ''' </summary>
    Private newValueField As Object
    
    ''' <summary>
    ''' Same Object typing as newValueField. The two are stored separately, and nothing requires
    ''' them to hold values of the same type.
    ''' </summary>
    Private oldValueField As Object
    
    ''' <summary>
    ''' Link to the option_setting__c record this entry belongs to. It and parentIdField are kept
    ''' apart, and neither is derived from the other.
    ''' </summary>
    Private parentField As option_setting__c
    
    ''' <summary>
    ''' String form of the parent link. It may be filled when Parent is Nothing, or the reverse,
    ''' depending on what the caller or the XML supplied.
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
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' History dates follow the same rule as in option_setting__c: the value is only
            ' serialized when CreatedDateSpecified is True.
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
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            ' Any string is accepted, including Nothing, which is written as xsi:nil because of
            ' IsNullable:=true.
            Me.fieldField = value
            Me.RaisePropertyChanged("Field")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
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
            Return Me.newValueField
        End Get
        Set
            ' Stores whatever object is passed. A value of a type XmlSerializer cannot map to XML
            ' would only fail when the record is serialized, not here.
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
            ' Notifies under "OldValue" after storing, mirroring NewValue so handlers can compare
            ' the two once both are assigned.
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As option_setting__c
        Get
            Return Me.parentField
        End Get
        Set
            ' Assigning Parent does not fill in ParentId from it, so code that sends a history
            ' entry and relies on ParentId must set it as well.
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
            ' The last member, at Order 8, so ParentId is the final element written for a history
            ' entry.
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class
