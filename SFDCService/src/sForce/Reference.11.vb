' Two data classes, kittinganken__c and Customer__c, carry records of the Salesforce enterprise
' SOAP API through XmlSerializer. Each public property wraps one private field. Every setter first
' stores the value, then passes the property's own name to RaisePropertyChanged. Nullable dates,
' booleans and numbers each have a separate ...Specified flag that the serializer reads to decide
' whether to write the element at all, so callers must set a value and its flag together.
' kittinganken__c holds a Customer__c in customerName__r, and Customer__c holds a QueryResult in
' ankenkanriuj73__r. Option Strict and Option Explicit require every narrowing conversion and
' every variable in this file to be written out explicitly.
Option Strict On
Option Explicit On


Namespace sForce
    
    ''' <summary>
    ''' With no TypeName given, the XmlType attribute uses the class name as the XML type name in
    ''' the enterprise namespace, so renaming kittinganken__c changes the type name the serializer
    ''' writes and matches. Serializable lets binary formatters copy the private fields, and
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class kittinganken__c
        Inherits sObject
        
        ''' <summary>
        ''' The backing fields are touched only by the matching properties below. XmlSerializer
        ''' works through the public properties, while binary serialization under the Serializable
        ''' attribute copies these fields directly, Specified flags included.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' This holds a nested User object that is independent of createdByIdField, and neither
        ''' property's setter updates the other.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The flag defaults to False, so on a new object the CreatedDate element is left out of
        ''' the XML even after CreatedDate is assigned, until CreatedDateSpecified is also set True.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private historiesField As QueryResult
        
        ''' <summary>
        ''' A Nullable Boolean gives IsDeleted three states (Nothing, False, True), on top of the
        ''' separate Specified flag that decides whether the element is written at all.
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
        ''' Like the other QueryResult fields, this stays Nothing when the matching element is
        ''' missing from the incoming XML, because the deserializer only assigns properties whose
        ''' elements it finds.
        ''' </summary>
        Private lotProgressManagement_abqz__rField As QueryResult
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        Private ownerField As Name
        
        Private ownerIdField As String
        
        ''' <summary>
        ''' Plain String fields have no Specified partner, so their elements are controlled only by
        ''' IsNullable: a Nothing value still produces a nil element.
        ''' </summary>
        Private pJ_ExternalID__cField As String
        
        Private pJ_Name__cField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        Private customerName__cField As String
        
        ''' <summary>
        ''' This holds the related Customer__c object itself, while customerName__cField is a
        ''' separate string. Nothing in this class keeps the two consistent.
        ''' </summary>
        Private customerName__rField As Customer__c
        
        ''' <summary>
        ''' Stored as Double, so element text "12" deserializes to 12.0 and "0.5" to 0.5. The paired
        ''' flag below decides whether the value is written back out.
        ''' </summary>
        Private jyuryousosu_hidden__cField As System.Nullable(Of Double)
        
        Private jyuryousosu_hidden__cFieldSpecified As Boolean
        
        Private kakuninsosu_hidden__cField As System.Nullable(Of Double)
        
        Private kakuninsosu_hidden__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' modelDaisu__c is typed String, not Double like the other count-style fields, so its text
        ''' passes through unchanged and it has no Specified flag.
        ''' </summary>
        Private modelDaisu__cField As String
        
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
        
        Private tokkijikou__cField As String
        
        ''' <summary>
        ''' Order 0 makes this the first element written and expected. The values in this class run
        ''' 0 through 37 with no gaps. Because some members carry Order, XmlSerializer requires it
        ''' on every serialized member and requires each value to be distinct. IsNullable True
        ''' writes a Nothing value as an element with xsi:nil="true" instead of omitting it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' The getter returns whatever the field holds, Nothing included. No default object
                ' is created on first read.
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' The field is assigned before the notification, so a handler that reads
                ' AttachedContentDocuments during the event already sees the new value.
                Me.attachedContentDocumentsField = value
                ' The setter makes no comparison with the old value, so assigning the same object
                ' again still raises the notification.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. When reading, elements are matched in this numbered sequence, so changing a
        ''' number changes which position the serializer expects this element in.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 2. CombinedAttachments, Attachments and NotesAndAttachments are separate fields,
        ''' and setting one does not affect the others.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 3. Assigning a User here leaves CreatedById untouched, so a caller who changes one
        ''' must decide separately about the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' CreatedById is a String with no Specified flag, so when left Nothing it is still
        ''' serialized, as a nil element.
        ''' </summary>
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
        
        ''' <summary>
        ''' The value and the flag combine as follows. With the flag False, nothing is written
        ''' regardless of the value. With the flag True and the value Nothing, a nil element is
        ''' written. With the flag True and a date set, the date is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        ''' XmlIgnore keeps the flag out of the XML itself. XmlSerializer pairs it with CreatedDate
        ''' purely by the name CreatedDate plus "Specified", so renaming either property silently
        ''' breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
                ' The string passed must match the property name exactly. A listener filtering on
                ' "CreatedDateSpecified" would miss the change if the property were renamed
                ' without updating this literal.
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. This is the last element numbered the same in both classes; Histories, next,
        ''' appears only in this class.
        ''' </summary>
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
        
        ''' <summary>
        ''' Histories exists only in kittinganken__c, so every later Order here is one higher than
        ''' its counterpart in Customer__c. For example, IsDeleted is 8 here and 7 there.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 8. The setter accepts Nothing, False or True. Only when IsDeletedSpecified is True
        ''' does any of the three reach the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        ''' When deserializing, a missing IsDeleted element leaves this False and IsDeleted Nothing,
        ''' so the flag is what tells "absent" apart from a stored value.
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
        
        ''' <summary>
        ''' Order 9. As with CreatedBy, this nested User is kept apart from LastModifiedById.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 11. This date is serialized only while LastModifiedDateSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' The flag must be set True together with LastModifiedDate for the date to be sent.
        ''' Assigning the date alone leaves this False.
        ''' </summary>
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
        ''' Order 12. This is another nullable date with its own flag. The four date pairs in this
        ''' class do not depend on each other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 13. The value goes out only with LastViewedDateSpecified True.
        ''' </summary>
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
        ''' Order 14 sorts this element between LastViewedDate and Name. Across the class, the
        ''' numbers follow an ordinal name sort in which all upper-case names come before lower-case
        ''' ones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property LotProgressManagement_abqz__r() As QueryResult
            Get
                Return Me.lotProgressManagement_abqz__rField
            End Get
            Set
                Me.lotProgressManagement_abqz__rField = value
                Me.RaisePropertyChanged("LotProgressManagement_abqz__r")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15. Name is a String without a Specified flag, so leaving it Nothing still emits a
        ''' nil Name element rather than dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 18. Owner holds an object of type Name, while OwnerId below is a separate string
        ''' that this setter does not touch.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property Owner() As Name
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 20. PJ_ExternalID__c and PJ_Name__c are two independent strings, each written as a
        ''' nil element when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property PJ_ExternalID__c() As String
            Get
                Return Me.pJ_ExternalID__cField
            End Get
            Set
                Me.pJ_ExternalID__cField = value
                Me.RaisePropertyChanged("PJ_ExternalID__c")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 22. ProcessInstances and ProcessSteps are separate QueryResult slots, each left
        ''' Nothing when its element is absent.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 24. This is the last of the date pairs, again serialized only while
        ''' SystemModstampSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
        
        ''' <summary>
        ''' Order 25 is the last upper-case-named element. The lower-case custom fields follow from
        ''' 26 on.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
        ''' Order 26. This string and customerName__r are separate properties: assigning one never
        ''' changes the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property customerName__c() As String
            Get
                Return Me.customerName__cField
            End Get
            Set
                Me.customerName__cField = value
                Me.RaisePropertyChanged("customerName__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 27. The serializer walks into the nested Customer__c and writes its own elements,
        ''' so a reference cycle through its properties back to this object would make serialization
        ''' fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property customerName__r() As Customer__c
            Get
                Return Me.customerName__rField
            End Get
            Set
                Me.customerName__rField = value
                Me.RaisePropertyChanged("customerName__r")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 28. Setting jyuryousosu_hidden__c to 12 without setting
        ''' jyuryousosu_hidden__cSpecified True sends no element, and the 12 stays only in memory.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property jyuryousosu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.jyuryousosu_hidden__cField
            End Get
            Set
                Me.jyuryousosu_hidden__cField = value
                Me.RaisePropertyChanged("jyuryousosu_hidden__c")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is paired with jyuryousosu_hidden__c by name. The numeric fields from here to
        ''' syukkasosu_hidden__c each follow this value-plus-flag pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property jyuryousosu_hidden__cSpecified() As Boolean
            Get
                Return Me.jyuryousosu_hidden__cFieldSpecified
            End Get
            Set
                Me.jyuryousosu_hidden__cFieldSpecified = value
                Me.RaisePropertyChanged("jyuryousosu_hidden__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 29. This is a Double, so values with a fractional part survive the round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property kakuninsosu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.kakuninsosu_hidden__cField
            End Get
            Set
                Me.kakuninsosu_hidden__cField = value
                Me.RaisePropertyChanged("kakuninsosu_hidden__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kakuninsosu_hidden__cSpecified() As Boolean
            Get
                Return Me.kakuninsosu_hidden__cFieldSpecified
            End Get
            Set
                Me.kakuninsosu_hidden__cFieldSpecified = value
                Me.RaisePropertyChanged("kakuninsosu_hidden__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 30. This string sits between two Double pairs but has no flag, so it is written as
        ''' a nil element whenever it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property modelDaisu__c() As String
            Get
                Return Me.modelDaisu__cField
            End Get
            Set
                Me.modelDaisu__cField = value
                Me.RaisePropertyChanged("modelDaisu__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 31. nouhinSosuJisseki__c and nouhinSosuYotei__c are stored separately, and this
        ''' class computes nothing from either.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property nouhinSosuJisseki__c() As System.Nullable(Of Double)
            Get
                Return Me.nouhinSosuJisseki__cField
            End Get
            Set
                Me.nouhinSosuJisseki__cField = value
                Me.RaisePropertyChanged("nouhinSosuJisseki__c")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 32. The value and its flag behave as for the other Double fields: the flag False
        ''' means no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property nouhinSosuYotei__c() As System.Nullable(Of Double)
            Get
                Return Me.nouhinSosuYotei__cField
            End Get
            Set
                Me.nouhinSosuYotei__cField = value
                Me.RaisePropertyChanged("nouhinSosuYotei__c")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 33. When the value is Nothing and sagyotyusosu_hidden__cSpecified is True, a nil
        ''' element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property sagyotyusosu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.sagyotyusosu_hidden__cField
            End Get
            Set
                Me.sagyotyusosu_hidden__cField = value
                Me.RaisePropertyChanged("sagyotyusosu_hidden__c")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 34. This follows the same value-plus-flag pattern as the neighbouring counts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property setteisosu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.setteisosu_hidden__cField
            End Get
            Set
                Me.setteisosu_hidden__cField = value
                Me.RaisePropertyChanged("setteisosu_hidden__c")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 35. The value is sent only while siwakesosu_hidden__cSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property siwakesosu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.siwakesosu_hidden__cField
            End Get
            Set
                Me.siwakesosu_hidden__cField = value
                Me.RaisePropertyChanged("siwakesosu_hidden__c")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 36. This is the last numeric pair in the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property syukkasosu_hidden__c() As System.Nullable(Of Double)
            Get
                Return Me.syukkasosu_hidden__cField
            End Get
            Set
                Me.syukkasosu_hidden__cField = value
                Me.RaisePropertyChanged("syukkasosu_hidden__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property syukkasosu_hidden__cSpecified() As Boolean
            Get
                Return Me.syukkasosu_hidden__cFieldSpecified
            End Get
            Set
                Me.syukkasosu_hidden__cFieldSpecified = value
                Me.RaisePropertyChanged("syukkasosu_hidden__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 37 is the highest in the class. A new element would need a number that keeps the
        ''' sequence distinct and puts it in its place in the XML order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property tokkijikou__c() As String
            Get
                Return Me.tokkijikou__cField
            End Get
            Set
                Me.tokkijikou__cField = value
                Me.RaisePropertyChanged("tokkijikou__c")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The same attributes as on kittinganken__c, listed in a different order, which has no effect.
    ''' The class name becomes the XML type name in the enterprise namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Customer__c
        Inherits sObject
        
        ''' <summary>
        ''' The fields mirror those of kittinganken__c, except that Histories and the
        ''' project-specific fields are absent and three custom fields come at the end.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The flag starts False, so a new Customer__c sends no CreatedDate until this flag is also
        ''' set True.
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
        ''' This holds a QueryResult. Like other QueryResult fields, it stays Nothing when the
        ''' incoming XML has no matching element.
        ''' </summary>
        Private ankenkanriuj73__rField As QueryResult
        
        ''' <summary>
        ''' The two strings at the end have no Specified flags, so each is written as a nil element
        ''' when Nothing.
        ''' </summary>
        Private eigyoTntName__cField As String
        
        Private eigyoTnt_phoneNumber__cField As String
        
        ''' <summary>
        ''' Order runs from 0 to 24 in this class. The first seven positions match kittinganken__c,
        ''' and the numbers diverge once Histories is skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                Return Me.attachedContentDocumentsField
            End Get
            Set
                Me.attachedContentDocumentsField = value
                ' The value is stored before the event is raised, so handlers see the new value.
                ' The event fires even when the value is unchanged.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 3. This nested User does not update CreatedById.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 5. The element is written only when CreatedDateSpecified is True, and as nil if
        ''' the value is then Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        ''' XmlIgnore hides the flag from the XML. The serializer finds it by the name CreatedDate
        ''' plus "Specified".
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
        
        ''' <summary>
        ''' Order 7 here, against 8 in kittinganken__c, because this class has no Histories element
        ''' before it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        ''' This stays False after reading XML that lacks IsDeleted, which distinguishes an absent
        ''' value from an explicit False.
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
        
        ''' <summary>
        ''' Order 8. This is independent of LastModifiedById.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 10. The date is written only while LastModifiedDateSpecified is True.
        ''' </summary>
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
        ''' Order 11. This is a nullable date with its own flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 12. LastViewedDate is serialized only when its flag is set.
        ''' </summary>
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
        ''' Order 13, two lower than in kittinganken__c, because both Histories and
        ''' LotProgressManagement_abqz__r are absent here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 16. The Name-typed Owner object and the OwnerId string are set separately.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        ''' Order 18. ProcessInstances and ProcessSteps each hold their own QueryResult.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 20. The value is sent only with SystemModstampSpecified True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
        
        ''' <summary>
        ''' Order 21. UserRecordAccess is the last upper-case-named element before the custom ones.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 22 places this first among the lower-case custom members, following the same
        ''' ordinal name sort as the other class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property ankenkanriuj73__r() As QueryResult
            Get
                Return Me.ankenkanriuj73__rField
            End Get
            Set
                Me.ankenkanriuj73__rField = value
                ' The literal must match the property name "ankenkanriuj73__r" exactly for
                ' listeners that filter on the name.
                Me.RaisePropertyChanged("ankenkanriuj73__r")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 23. This is a plain string with no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property eigyoTntName__c() As String
            Get
                Return Me.eigyoTntName__cField
            End Get
            Set
                Me.eigyoTntName__cField = value
                Me.RaisePropertyChanged("eigyoTntName__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 24 is the last element of Customer__c. A new member would need its own distinct
        ''' Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property eigyoTnt_phoneNumber__c() As String
            Get
                Return Me.eigyoTnt_phoneNumber__cField
            End Get
            Set
                Me.eigyoTnt_phoneNumber__cField = value
                Me.RaisePropertyChanged("eigyoTnt_phoneNumber__c")
            End Set
        End Property
    End Class
    
End Namespace
