' Defines two XML-serializable record classes, device_price__c and device_kind__c, which derive
' from sObject and expose their data as elements in the urn:sobject.enterprise.soap.sforce.com
' namespace. Each public property wraps one private backing field. Each setter stores the value
' first and then calls the inherited RaisePropertyChanged with the property's own name. Nullable
' value-type fields are paired with a Boolean ...Specified property that XmlSerializer checks to
' decide whether the element is written, so callers must set both the value and its flag. Element
' Order values fix the sequence of child elements within each class. Option Strict Off allows
' implicit narrowing conversions and late binding here, so type mismatches in assignments appear
' at run time, not at compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the private fields, and DebuggerStepThrough
    ''' makes the debugger step over these accessors. XmlType sets no TypeName, so the XML type name
    ''' is the class name, device_price__c, in the given namespace. Because the class inherits
    ''' sObject, XmlSerializer writes the base class's elements before the elements declared here,
    ''' and an instance can be passed wherever an sObject is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class device_price__c
        Inherits sObject
        
        ''' <summary>
        ''' Child collections such as this one are stored as QueryResult objects. The class neither
        ''' fills nor pages them; it keeps only what the deserializer or a caller assigns.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        ''' <summary>
        ''' QueryResult, User and String fields have no Specified flag. Because their properties set
        ''' IsNullable:=true, a Nothing value is written as a nil element rather than left out.
        ''' </summary>
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' The User object here and the string in createdByIdField are stored independently.
        ''' Setting one never changes the other, so a caller that needs them to agree must assign
        ''' both.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Dates that may be absent use Nullable(Of Date) plus a separate Boolean. That Boolean
        ''' starts as False, so the date is left out of the XML until the flag is set, even if a
        ''' date is stored.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' XmlSerializer sets this to True when it reads a CreatedDate element from incoming XML.
        ''' That lets callers tell a missing element from a present one.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        ''' <summary>
        ''' This field can hold Nothing, True or False. Together with its flag, the record can leave
        ''' the element out, send nil, or send a literal true or false.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' lastReferencedDateField and lastViewedDateField use the same value-plus-flag pairing.
        ''' Neither setter touches the other's flag, so each flag has to be managed on its own.
        ''' </summary>
        Private lastReferencedDateField As System.Nullable(Of Date)
        
        Private lastReferencedDateFieldSpecified As Boolean
        
        Private lastViewedDateField As System.Nullable(Of Date)
        
        Private lastViewedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' A plain string with no flag. Whether it is sent depends only on IsNullable handling, not
        ''' on a separate switch.
        ''' </summary>
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        ''' <summary>
        ''' rentalitem__cField holds a string and rentalitem__rField holds an object of type
        ''' Rentalitem__c. Nothing in this class keeps the two consistent, and each is serialized on
        ''' its own, as element 18 and element 19.
        ''' </summary>
        Private rentalitem__cField As String
        
        Private rentalitem__rField As Rentalitem__c
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored and returned as is, with no Specified flag, at element position 21, the last of
        ''' the non-custom elements in this class.
        ''' </summary>
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' The first custom value field. Like the Double fields below, it is only written when
        ''' default_price__cSpecified is True.
        ''' </summary>
        Private default_price__cField As System.Nullable(Of Boolean)
        
        Private default_price__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' The five Double fields from here down to fault_price__cField each have their own flag. A
        ''' value of 0.0 with the flag True is sent as 0, which is different from leaving the
        ''' element out.
        ''' </summary>
        Private device_lose2__cField As System.Nullable(Of Double)
        
        Private device_lose2__cFieldSpecified As Boolean
        
        Private device_lose__cField As System.Nullable(Of Double)
        
        Private device_lose__cFieldSpecified As Boolean
        
        Private device_mon_price2__cField As System.Nullable(Of Double)
        
        Private device_mon_price2__cFieldSpecified As Boolean
        
        Private device_mon_price__cField As System.Nullable(Of Double)
        
        Private device_mon_price__cFieldSpecified As Boolean
        
        Private fault_price__cField As System.Nullable(Of Double)
        
        Private fault_price__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' A free-text string with no flag. Nothing and an empty string serialize differently, as
        ''' described at its setter.
        ''' </summary>
        Private memo__cField As String
        
        ''' <summary>
        ''' policy_year__cField is a string and policy_year__rField is an object of type
        ''' policy_year__c. They are independent fields at element positions 29 and 30.
        ''' </summary>
        Private policy_year__cField As String
        
        Private policy_year__rField As policy_year__c
        
        ''' <summary>
        ''' A string with no length or format check anywhere in this class. Any value a caller
        ''' assigns is written as is.
        ''' </summary>
        Private unique__cField As String
        
        ''' <summary>
        ''' The last custom value, written at element position 32 when its flag is True.
        ''' </summary>
        Private yet_device_price__cField As System.Nullable(Of Double)
        
        Private yet_device_price__cFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' Returns the stored field directly, with no lazy loading or default value. The
                ' result is Nothing when the element was absent or never assigned.
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' The value is stored before the notification call. Anything that reads
                ' AttachedContentDocuments while handling that call therefore sees the new value.
                Me.attachedContentDocumentsField = value
                ' No equality check comes first, so assigning the same value again still raises
                ' the notification. The string literal must be updated by hand if the property is
                ' renamed.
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
                ' Returns Nothing when no date is stored. Reading .Value on that result throws
                ' InvalidOperationException, so check HasValue first.
                Return Me.createdDateField
            End Get
            Set
                ' Assigning a date here does not change CreatedDateSpecified. The element stays
                ' out of outgoing XML until that flag is also set to True.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer uses it only as
                ' the write switch for CreatedDate and sets it when reading.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Example: with CreatedDate = Nothing and this flag True, the element is written
                ' as nil because IsNullable:=true. With the flag False, nothing is written,
                ' whatever CreatedDate holds.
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
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.isDeletedField
            End Get
            Set
                ' Setting IsDeleted to False is not the same as clearing it. False with the flag
                ' set sends the literal false, while Nothing with the flag set sends nil.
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
                ' The flag raises its own notification under a separate name. A listener that
                ' watches only IsDeleted is not told when this switch changes.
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
                ' Setting this to False after a deserialized read suppresses LastModifiedDate on
                ' the next serialization, while the stored date stays in place.
                Me.lastModifiedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastModifiedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Name() As String
            Get
                ' Returns Nothing when no Name element was read and none was assigned.
                Return Me.nameField
            End Get
            Set
                ' Strings have no Specified flag. With IsNullable:=true, setting Name to Nothing
                ' still writes the element, marked nil, instead of leaving it out.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property Rentalitem__c() As String
            Get
                Return Me.rentalitem__cField
            End Get
            Set
                ' Stores only the string. The related object in Rentalitem__r is neither updated
                ' nor checked against it.
                Me.rentalitem__cField = value
                Me.RaisePropertyChanged("Rentalitem__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property Rentalitem__r() As Rentalitem__c
            Get
                Return Me.rentalitem__rField
            End Get
            Set
                ' Raises a notification named Rentalitem__r only. Listeners watching Rentalitem__c
                ' are not told when the related object changes.
                Me.rentalitem__rField = value
                Me.RaisePropertyChanged("Rentalitem__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                ' Like the other dates, a value here is sent only when SystemModstampSpecified is
                ' also True.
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
                ' Replaces the stored reference outright. No merge with a previously held value
                ' takes place.
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property default_price__c() As System.Nullable(Of Boolean)
            Get
                Return Me.default_price__cField
            End Get
            Set
                ' Example: default_price__c = False with default_price__cSpecified = True writes
                ' the element with false. Nothing with the flag True writes nil, and any value
                ' with the flag False writes no element.
                Me.default_price__cField = value
                Me.RaisePropertyChanged("default_price__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property default_price__cSpecified() As Boolean
            Get
                Return Me.default_price__cFieldSpecified
            End Get
            Set
                ' Two notifications are needed to fully set up this field, one from the value
                ' setter and one from this flag setter, because each setter raises only its own
                ' name.
                Me.default_price__cFieldSpecified = value
                Me.RaisePropertyChanged("default_price__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property device_lose2__c() As System.Nullable(Of Double)
            Get
                Return Me.device_lose2__cField
            End Get
            Set
                ' Example: setting device_lose2__c to 1500.0 and device_lose2__cSpecified to True
                ' writes the element at position 23 with the text 1500. Leaving the flag False
                ' drops it.
                Me.device_lose2__cField = value
                Me.RaisePropertyChanged("device_lose2__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property device_lose2__cSpecified() As Boolean
            Get
                Return Me.device_lose2__cFieldSpecified
            End Get
            Set
                Me.device_lose2__cFieldSpecified = value
                Me.RaisePropertyChanged("device_lose2__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property device_lose__c() As System.Nullable(Of Double)
            Get
                Return Me.device_lose__cField
            End Get
            Set
                ' The value is stored exactly as given. No rounding, range check or sign check
                ' happens here, so negative values or NaN pass through to serialization.
                Me.device_lose__cField = value
                Me.RaisePropertyChanged("device_lose__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property device_lose__cSpecified() As Boolean
            Get
                Return Me.device_lose__cFieldSpecified
            End Get
            Set
                Me.device_lose__cFieldSpecified = value
                Me.RaisePropertyChanged("device_lose__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property device_mon_price2__c() As System.Nullable(Of Double)
            Get
                Return Me.device_mon_price2__cField
            End Get
            Set
                ' Independent of device_mon_price__c. The two fields share no state and assigning
                ' one leaves the other and its flag unchanged.
                Me.device_mon_price2__cField = value
                Me.RaisePropertyChanged("device_mon_price2__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property device_mon_price2__cSpecified() As Boolean
            Get
                Return Me.device_mon_price2__cFieldSpecified
            End Get
            Set
                Me.device_mon_price2__cFieldSpecified = value
                Me.RaisePropertyChanged("device_mon_price2__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property device_mon_price__c() As System.Nullable(Of Double)
            Get
                Return Me.device_mon_price__cField
            End Get
            Set
                ' As with the other Doubles, the value and device_mon_price__cSpecified must both
                ' be set for the element to be written.
                Me.device_mon_price__cField = value
                Me.RaisePropertyChanged("device_mon_price__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property device_mon_price__cSpecified() As Boolean
            Get
                Return Me.device_mon_price__cFieldSpecified
            End Get
            Set
                Me.device_mon_price__cFieldSpecified = value
                Me.RaisePropertyChanged("device_mon_price__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property fault_price__c() As System.Nullable(Of Double)
            Get
                Return Me.fault_price__cField
            End Get
            Set
                ' Stored without validation. A caller that clears this to Nothing but leaves the
                ' flag True sends a nil element, not an absent one.
                Me.fault_price__cField = value
                Me.RaisePropertyChanged("fault_price__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fault_price__cSpecified() As Boolean
            Get
                Return Me.fault_price__cFieldSpecified
            End Get
            Set
                Me.fault_price__cFieldSpecified = value
                Me.RaisePropertyChanged("fault_price__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property memo__c() As String
            Get
                Return Me.memo__cField
            End Get
            Set
                ' Nothing and an empty string differ on the wire. An empty string produces an
                ' empty element, while Nothing produces a nil element because IsNullable:=true.
                Me.memo__cField = value
                Me.RaisePropertyChanged("memo__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property policy_year__c() As String
            Get
                Return Me.policy_year__cField
            End Get
            Set
                ' Changing this string leaves policy_year__r unchanged, so the string and the
                ' object can end up naming different things.
                Me.policy_year__cField = value
                Me.RaisePropertyChanged("policy_year__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property policy_year__r() As policy_year__c
            Get
                Return Me.policy_year__rField
            End Get
            Set
                ' Assigns the related object only. Its notification name is policy_year__r,
                ' separate from that of the string property above.
                Me.policy_year__rField = value
                Me.RaisePropertyChanged("policy_year__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property unique__c() As String
            Get
                Return Me.unique__cField
            End Get
            Set
                ' Any string, including duplicates across records, is accepted here. Nothing in
                ' this class enforces uniqueness.
                Me.unique__cField = value
                Me.RaisePropertyChanged("unique__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property yet_device_price__c() As System.Nullable(Of Double)
            Get
                Return Me.yet_device_price__cField
            End Get
            Set
                ' Example: yet_device_price__c = 12.5 with its flag True writes 12.5 as the last
                ' element, Order 32. The same value with the flag False writes nothing.
                Me.yet_device_price__cField = value
                Me.RaisePropertyChanged("yet_device_price__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property yet_device_price__cSpecified() As Boolean
            Get
                Return Me.yet_device_price__cFieldSpecified
            End Get
            Set
                ' Setting this flag True while yet_device_price__c is Nothing sends a nil element.
                Me.yet_device_price__cFieldSpecified = value
                Me.RaisePropertyChanged("yet_device_price__cSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class device_kind__c
        Inherits sObject
        
        ''' <summary>
        ''' Order numbers are local to each class. Elements 0 through 15 carry the same names as in
        ''' device_price__c, but Owner and OwnerId take positions 16 and 17, which moves
        ''' ProcessInstances and ProcessSteps to 18 and 19 here.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' Kept separately from createdByIdField. Deserialization fills whichever elements are
        ''' present and leaves the other field Nothing.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' False until set by the deserializer or a caller. While it is False, CreatedDate is not
        ''' written for this class either.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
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
        ''' A string with no flag. A Nothing value is sent as a nil element.
        ''' </summary>
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        ''' <summary>
        ''' ownerField and ownerIdField are independent fields with no link between them. They are
        ''' serialized as separate elements at positions 16 and 17.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' The only field in this class whose name ends in __c. Like the other strings, it has no
        ''' Specified flag.
        ''' </summary>
        Private model__cField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' Same store-then-notify order as in device_price__c. The notification carries the
                ' name AttachedContentDocuments.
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
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                ' Does not set CreatedDateSpecified. Both must be assigned for the date to appear
                ' in outgoing XML.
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
                ' Raises its own notification, separate from the one for CreatedDate.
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
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.isDeletedField
            End Get
            Set
                ' Nothing, True and False are three distinct stored states. The IsDeletedSpecified
                ' flag decides whether any of them is written.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' Nothing clears the name but still sends a nil element. Any string is accepted
                ' without checks.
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
                ' Returns whatever object was read or assigned, or Nothing when the Owner element
                ' was absent.
                Return Me.ownerField
            End Get
            Set
                ' Leaves OwnerId untouched. Callers that change the owner object must update
                ' OwnerId themselves if the two must match.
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
                ' Stores the string as given. No format or length check is made.
                Me.ownerIdField = value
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
                ' Same element as in device_price__c but written at position 18 in this class, so
                ' order-dependent code cannot assume the same index across the two classes.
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
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                ' The stored date is written only when SystemModstampSpecified is True.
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
                ' Example: after a read that included SystemModstamp, this flag is True. Setting
                ' it to False keeps the date in memory but leaves it out when the record is
                ' serialized again.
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
                ' Replaces the stored reference and raises UserRecordAccess, element 21, the last
                ' non-custom element in this class.
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property model__c() As String
            Get
                ' Returns Nothing when no model__c element was read and none was assigned.
                Return Me.model__cField
            End Get
            Set
                ' Written as element 22, after all inherited and standard elements. A Nothing
                ' value is sent as nil rather than omitted.
                Me.model__cField = value
                Me.RaisePropertyChanged("model__c")
            End Set
        End Property
    End Class
End Namespace
