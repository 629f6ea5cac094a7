' Defines three record classes that the XML serializer reads and writes as elements in the
' enterprise sObject namespace; each class inherits sObject and keeps one private field behind
' each public property. Every setter stores the new value first and then calls the inherited
' RaisePropertyChanged with the property's own name, so a handler that reads the property sees the
' new value. Each value-type property is Nullable and is paired with an XmlIgnore'd Specified
' flag. The serializer writes the element only when that flag is True, so callers must set both
' the value and its flag. Records point at each other through an id string plus an object
' reference (basePerDay__c to WorkPlanbaseMaster__c and workplan__c, billing_cd__History to
' billing_cd__c), and each half of such a pair is stored on its own. Option Strict Off lets
' implicit narrowing conversions and late binding compile anywhere in this file.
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
    ''' XmlType places this type in the enterprise sObject namespace, so its elements are qualified
    ''' with that URN when serialized. Serializable also allows the whole object graph to go through
    ''' runtime serialization. DebuggerStepThrough makes the debugger step over these accessors
    ''' instead of into them. The class pairs a Field string with an OldValue and a NewValue and
    ''' links to a billing_cd__c through Parent and ParentId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class billing_cd__History
        Inherits sObject
        
        ''' <summary>
        ''' Typed as Name here, while the other two classes type CreatedBy as User. Nothing in this
        ''' file converts between the two shapes, so code that reads CreatedBy across these classes
        ''' has to handle each type separately.
        ''' </summary>
        Private createdByField As Name
        
        ''' <summary>
        ''' Kept apart from createdByField. Assigning an id here does not load or clear the
        ''' CreatedBy object, and assigning CreatedBy does not update this id.
        ''' </summary>
        Private createdByIdField As String
        
        ''' <summary>
        ''' Nothing means no date is held. If CreatedDateSpecified is True while this is Nothing,
        ''' IsNullable makes the serializer write an element marked xsi:nil rather than drop it.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Defaults to False, so a new object leaves CreatedDate out of its XML even after a date
        ''' is assigned, until this flag is set to True as well.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private fieldField As String
        
        ''' <summary>
        ''' Three states are possible: True, False and Nothing. Whether any of them reaches the XML
        ''' depends on isDeletedFieldSpecified, not on the value itself.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared as Object, so it can hold any runtime type. The serializer writes that type as
        ''' an xsi:type attribute, which means the value must be a type the serializer knows, such
        ''' as a string, number, date or Boolean.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        ''' <summary>
        ''' Held by reference. Changing the assigned billing_cd__c afterwards changes what this
        ''' record serializes, and no PropertyChanged is raised for that change.
        ''' </summary>
        Private parentField As billing_cd__c
        
        Private parentIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As Name
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                ' Raised on every assignment, including one that repeats the current value or sets
                ' Nothing, because the setter does not compare old and new values first.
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
                Return Me.createdDateField
            End Get
            Set
                ' Only the value is stored here. CreatedDateSpecified keeps whatever it was, so
                ' setting a date alone does not make the date appear in the output.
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
                ' The serializer itself can set this flag when it reads an element. The setter
                ' runs in that case too, so PropertyChanged for "CreatedDateSpecified" can fire
                ' during deserialization as well as from caller code.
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
                ' A plain string with no check against this or any other type, so any text,
                ' including Nothing, is accepted and serialized unchanged.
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
                ' Stored without touching IsDeletedSpecified. To send an explicit False, set the
                ' value to False and set IsDeletedSpecified to True.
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
                ' Order 5 puts NewValue ahead of OldValue in the written element sequence, even
                ' though the old value comes first in meaning.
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
                ' Same rules as NewValue. Setting Nothing with IsNullable True produces an xsi:nil
                ' element rather than leaving the element out.
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As billing_cd__c
            Get
                Return Me.parentField
            End Get
            Set
                ' Assigning a parent object does not copy its id into ParentId. Callers that need
                ' both must set both.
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
                ' Order 8 is the last element of this type. A new serialized property must take
                ' Order 9 or later, because the serializer rejects a class in which some
                ' serialized members carry Order and others do not.
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class basePerDay__c
        Inherits sObject
        
        ''' <summary>
        ''' Each QueryResult field (there are eight in this class) holds a related set returned with
        ''' the record. Any of them is Nothing when that set was not part of the data received.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' Typed as User, unlike the Name used for CreatedBy in billing_cd__History.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' False until set, like every Specified flag here, so none of the four Nullable(Of Date)
        ''' values or workcnt__c is written for a freshly built object.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        ''' <summary>
        ''' Without a DataType setting this serializes as a full date and time, while workday__c
        ''' below is limited to a date.
        ''' </summary>
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        ''' <summary>
        ''' Has its own flag, systemModstampFieldSpecified, kept separately from the other date
        ''' flags. Each value-type property is switched on or off in the output independently.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' Id half of the link to WorkPlanbaseMaster__c. The object half is workbaseID__rField, and
        ''' the two are stored independently.
        ''' </summary>
        Private workbaseID__cField As String
        
        ''' <summary>
        ''' Holds the whole related master record, including any of its own QueryResult sets.
        ''' Serializing this object therefore also writes the nested record beneath it.
        ''' </summary>
        Private workbaseID__rField As WorkPlanbaseMaster__c
        
        ''' <summary>
        ''' A Double, so fractional counts such as 2.5 are kept. Nothing here rounds the value or
        ''' limits its range.
        ''' </summary>
        Private workcnt__cField As System.Nullable(Of Double)
        
        Private workcnt__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a full Date in memory, but its property serializes with DataType "date", so
        ''' any time of day is dropped when written.
        ''' </summary>
        Private workday__cField As System.Nullable(Of Date)
        
        Private workday__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Id half of the workplan__c link. The object half is workplanID__rField, and neither is
        ''' derived from the other.
        ''' </summary>
        Private workplanID__cField As String
        
        Private workplanID__rField As workplan__c
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                Return Me.attachedContentDocumentsField
            End Get
            Set
                Me.attachedContentDocumentsField = value
                ' The event name passed here must match the property name exactly, since a
                ' listener that filters by name will not match a misspelled string.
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
                ' Assigning a different id leaves CreatedBy holding the earlier User object. The
                ' two can describe different users until both are set.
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
                Me.createdDateField = value
                ' Order 5 here and Order 2 in billing_cd__History: numbering restarts in each
                ' class and only fixes the element sequence within that class.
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
                ' XmlIgnore keeps this flag out of the XML itself. Its only role is to tell the
                ' serializer whether CreatedDate is written.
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
                Me.isDeletedField = value
                ' Like IsDeleted in billing_cd__History, Nothing, True and False are all possible.
                ' The element appears only when IsDeletedSpecified is True.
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
                ' LastModifiedDateSpecified is not changed here. Set it to True as well, or the
                ' new value stays out of the written XML.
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
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                ' A String property named Name, whereas billing_cd__History uses a type named
                ' Name. Within this class the identifier Name refers to this property.
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                Me.systemModstampField = value
                ' SystemModstampSpecified must be set separately. Otherwise this value is held in
                ' memory but not serialized.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                Return Me.userRecordAccessField
            End Get
            Set
                Me.userRecordAccessField = value
                ' The property and its type share the name UserRecordAccess. Order 17 places it
                ' just before the custom elements that begin at Order 18.
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property workbaseID__c() As String
            Get
                Return Me.workbaseID__cField
            End Get
            Set
                ' Does not update workbaseID__r, so after a change the id and the held object can
                ' refer to different master records.
                Me.workbaseID__cField = value
                Me.RaisePropertyChanged("workbaseID__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property workbaseID__r() As WorkPlanbaseMaster__c
            Get
                Return Me.workbaseID__rField
            End Get
            Set
                ' Does not copy the object's id into workbaseID__c. Callers building a record
                ' should set the id as well when the id is what is sent.
                Me.workbaseID__rField = value
                Me.RaisePropertyChanged("workbaseID__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property workcnt__c() As System.Nullable(Of Double)
            Get
                Return Me.workcnt__cField
            End Get
            Set
                ' workcnt__cSpecified is not touched. Setting 3 here with the flag still False
                ' leaves the count out of the written XML.
                Me.workcnt__cField = value
                Me.RaisePropertyChanged("workcnt__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property workcnt__cSpecified() As Boolean
            Get
                Return Me.workcnt__cFieldSpecified
            End Get
            Set
                ' When this is True and workcnt__c is Nothing, the element is written as xsi:nil.
                ' When it is False, the element is omitted whatever the value.
                Me.workcnt__cFieldSpecified = value
                Me.RaisePropertyChanged("workcnt__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=21)>  _
        Public Property workday__c() As System.Nullable(Of Date)
            Get
                Return Me.workday__cField
            End Get
            Set
                ' Any time part of the assigned value stays in the field, but serialization keeps
                ' only the date, so a value read back after a round trip has its time reset to
                ' midnight.
                Me.workday__cField = value
                Me.RaisePropertyChanged("workday__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property workday__cSpecified() As Boolean
            Get
                Return Me.workday__cFieldSpecified
            End Get
            Set
                ' Same rule as the other flags: workday__c reaches the output only while this is
                ' True.
                Me.workday__cFieldSpecified = value
                Me.RaisePropertyChanged("workday__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property workplanID__c() As String
            Get
                Return Me.workplanID__cField
            End Get
            Set
                ' Stored without any check that the id matches workplanID__r.
                Me.workplanID__cField = value
                Me.RaisePropertyChanged("workplanID__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property workplanID__r() As workplan__c
            Get
                Return Me.workplanID__rField
            End Get
            Set
                ' Order 23 is the last element of basePerDay__c. A property inserted before it
                ' would need the later Order values renumbered to keep the intended sequence.
                Me.workplanID__rField = value
                Me.RaisePropertyChanged("workplanID__r")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class WorkPlanbaseMaster__c
        Inherits sObject
        
        ''' <summary>
        ''' This master type shares the audit, related-set and access fields of basePerDay__c, and
        ''' adds an owner, LineCnt__c, defaultworkcnt__c and the related set workbaseRK2__r.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Double paired with lineCnt__cFieldSpecified. Its property takes Order 11, which moves
        ''' Name and every later element of this class one position after its place in
        ''' basePerDay__c.
        ''' </summary>
        Private lineCnt__cField As System.Nullable(Of Double)
        
        Private lineCnt__cFieldSpecified As Boolean
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        ''' <summary>
        ''' Typed as Name, like CreatedBy in billing_cd__History, while CreatedBy and LastModifiedBy
        ''' in this class are User.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' Kept separate from the workcnt__c field of any basePerDay__c. Nothing in this file
        ''' copies this value into the records that point at this master.
        ''' </summary>
        Private defaultworkcnt__cField As System.Nullable(Of Double)
        
        Private defaultworkcnt__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' A QueryResult, so it holds a set of records rather than one object. This is the opposite
        ''' shape to basePerDay__c.workbaseID__r, which points at a single master.
        ''' </summary>
        Private workbaseRK2__rField As QueryResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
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
        Public Property LineCnt__c() As System.Nullable(Of Double)
            Get
                Return Me.lineCnt__cField
            End Get
            Set
                ' LineCnt__cSpecified is not set here, so a count assigned alone is not
                ' serialized.
                Me.lineCnt__cField = value
                Me.RaisePropertyChanged("LineCnt__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LineCnt__cSpecified() As Boolean
            Get
                Return Me.lineCnt__cFieldSpecified
            End Get
            Set
                ' The name passed to RaisePropertyChanged keeps the mixed case of the property,
                ' "LineCnt__cSpecified", so listeners must match that spelling.
                Me.lineCnt__cFieldSpecified = value
                Me.RaisePropertyChanged("LineCnt__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property Owner() As Name
            Get
                Return Me.ownerField
            End Get
            Set
                ' Setting Owner does not change OwnerId, and setting OwnerId does not change
                ' Owner. Each keeps its last assigned value.
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property OwnerId() As String
            Get
                Return Me.ownerIdField
            End Get
            Set
                ' Any string is accepted, including Nothing. With IsNullable True, Nothing is
                ' written as an xsi:nil element.
                Me.ownerIdField = value
                Me.RaisePropertyChanged("OwnerId")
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
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property defaultworkcnt__c() As System.Nullable(Of Double)
            Get
                Return Me.defaultworkcnt__cField
            End Get
            Set
                ' Stored without touching defaultworkcnt__cSpecified. Both must be set for the
                ' default count to be written.
                Me.defaultworkcnt__cField = value
                Me.RaisePropertyChanged("defaultworkcnt__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property defaultworkcnt__cSpecified() As Boolean
            Get
                Return Me.defaultworkcnt__cFieldSpecified
            End Get
            Set
                ' Flag for defaultworkcnt__c. It stays False until set by a caller or by the
                ' serializer when it reads the element.
                Me.defaultworkcnt__cFieldSpecified = value
                Me.RaisePropertyChanged("defaultworkcnt__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property workbaseRK2__r() As QueryResult
            Get
                Return Me.workbaseRK2__rField
            End Get
            Set
                ' Order 22 is the last element of this class. A serialized property added after it
                ' needs Order 23 so that every serialized member keeps an Order.
                Me.workbaseRK2__rField = value
                Me.RaisePropertyChanged("workbaseRK2__r")
            End Set
        End Property
    End Class
End Namespace
