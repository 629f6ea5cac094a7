' Defines three record shapes that are exchanged as SOAP XML through XmlSerializer: a settings
' record with audit fields, an owner, a numeric aggregate and several related lists, and two
' change-history records that each point back to a parent record. Every class derives from sObject
' and is bound to the enterprise sobject XML namespace. Each property setter stores the value and
' then calls the inherited RaisePropertyChanged with the property's own name. Value-typed members
' are Nullable(Of T), each paired with a Boolean XxxSpecified property that the serializer reads
' to decide whether the element is written, so callers must set both. The Order numbers fix the
' element sequence on the wire.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Settings record. Order runs 0 through 21 with no gaps or repeats, and XmlSerializer rejects
    ''' a class where some element members carry Order and others do not. A new property therefore
    ''' needs its own Order value, and renumbering changes the element sequence that is written and
    ''' expected back. DebuggerStepThrough makes the debugger step over these accessors, and
    ''' Serializable lets runtime formatters persist the private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class system_setting__c
        Inherits sObject
        
        ''' <summary>
        ''' Related-record lists are held as QueryResult rather than typed collections. Because
        ''' IsNullable is true, a Nothing value is written as an element marked xsi:nil instead of
        ''' being left out.
        ''' </summary>
        Private AttachedContentDocumentsField As QueryResult
        
        Private AttachmentsField As QueryResult
        
        Private CombinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' CreatedBy holds the related User object and CreatedById holds its identifier as text.
        ''' The setters do not keep the two in agreement, so code that assigns one must assign the
        ''' other itself if both are to match.
        ''' </summary>
        Private CreatedByField As User
        
        Private CreatedByIdField As String
        
        ''' <summary>
        ''' Held as Nullable(Of Date) so that an absent date can be told apart from Date.MinValue.
        ''' Whether the element is emitted depends on CreatedDateFieldSpecified, not on HasValue.
        ''' </summary>
        Private CreatedDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Backing store for CreatedDateSpecified. It starts as False, so a new object omits
        ''' CreatedDate until the flag is set. When a response is read, the serializer sets it to
        ''' True for each CreatedDate element it finds.
        ''' </summary>
        Private CreatedDateFieldSpecified As Boolean
        
        Private FeedSubscriptionsForEntityField As QueryResult
        
        Private HistoriesField As QueryResult
        
        ''' <summary>
        ''' Three states differ here: a value of False, a value of Nothing, and the paired flag
        ''' being off, which drops the element whatever the value is.
        ''' </summary>
        Private IsDeletedField As System.Nullable(Of Boolean)
        
        Private IsDeletedFieldSpecified As Boolean
        
        Private LastModifiedByField As User
        
        Private LastModifiedByIdField As String
        
        ''' <summary>
        ''' Same Nullable-plus-flag pairing as CreatedDate, with its own flag in the next field.
        ''' </summary>
        Private LastModifiedDateField As System.Nullable(Of Date)
        
        Private LastModifiedDateFieldSpecified As Boolean
        
        Private NameField As String
        
        Private NotesField As QueryResult
        
        Private NotesAndAttachmentsField As QueryResult
        
        ''' <summary>
        ''' Owner is typed Name, unlike CreatedBy and LastModifiedBy, which are typed User, so the
        ''' owner reference deserializes into a Name instance.
        ''' </summary>
        Private OwnerField As Name
        
        Private OwnerIdField As String
        
        Private ProcessInstancesField As QueryResult
        
        Private ProcessStepsField As QueryResult
        
        ''' <summary>
        ''' Same Nullable-plus-flag pairing as the other dates.
        ''' </summary>
        Private SystemModstampField As System.Nullable(Of Date)
        
        Private SystemModstampFieldSpecified As Boolean
        
        Private UserRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' The only numeric custom value in this record. It is a Double, so fractional amounts are
        ''' kept, and its emission is governed by the flag that follows.
        ''' </summary>
        Private billing_aggregate__cField As System.Nullable(Of Double)
        
        Private billing_aggregate__cFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                Return Me.AttachedContentDocumentsField
            End Get
            Set
                ' The setter stores the reference as given and then raises the notification. It
                ' makes no comparison with the old value, so assigning the same value again still
                ' raises it.
                Me.AttachedContentDocumentsField = value
                ' The notification name is a literal string. If the property is renamed without
                ' changing this text, listeners receive a name that no longer matches any
                ' property.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Attachments() As QueryResult
            Get
                Return Me.AttachmentsField
            End Get
            Set
                Me.AttachmentsField = value
                Me.RaisePropertyChanged("Attachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CombinedAttachments() As QueryResult
            Get
                Return Me.CombinedAttachmentsField
            End Get
            Set
                Me.CombinedAttachmentsField = value
                Me.RaisePropertyChanged("CombinedAttachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property CreatedBy() As User
            Get
                Return Me.CreatedByField
            End Get
            Set
                Me.CreatedByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CreatedById() As String
            Get
                Return Me.CreatedByIdField
            End Get
            Set
                Me.CreatedByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.CreatedDateField
            End Get
            Set
                ' Assigning a date here leaves CreatedDateSpecified untouched, so the date is not
                ' sent until the flag is also set to True.
                Me.CreatedDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.CreatedDateFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps the flag itself from appearing as an element. XmlSerializer
                ' pairs it with CreatedDate because the property name is CreatedDate followed by
                ' Specified.
                Me.CreatedDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property FeedSubscriptionsForEntity() As QueryResult
            Get
                Return Me.FeedSubscriptionsForEntityField
            End Get
            Set
                Me.FeedSubscriptionsForEntityField = value
                Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Histories() As QueryResult
            Get
                Return Me.HistoriesField
            End Get
            Set
                Me.HistoriesField = value
                Me.RaisePropertyChanged("Histories")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.IsDeletedField
            End Get
            Set
                ' With IsDeletedSpecified True, a Nothing value here is written as a nil element.
                ' With the flag False, nothing is written, whatever this holds.
                Me.IsDeletedField = value
                Me.RaisePropertyChanged("IsDeleted")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsDeletedSpecified() As Boolean
            Get
                Return Me.IsDeletedFieldSpecified
            End Get
            Set
                Me.IsDeletedFieldSpecified = value
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.LastModifiedByField
            End Get
            Set
                Me.LastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.LastModifiedByIdField
            End Get
            Set
                Me.LastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.LastModifiedDateField
            End Get
            Set
                ' As with CreatedDate, LastModifiedDateSpecified must be set separately for this
                ' value to be serialized.
                Me.LastModifiedDateField = value
                Me.RaisePropertyChanged("LastModifiedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastModifiedDateSpecified() As Boolean
            Get
                Return Me.LastModifiedDateFieldSpecified
            End Get
            Set
                Me.LastModifiedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastModifiedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Name is a string with IsNullable true and no Specified flag, so it is written on
                ' every serialization, as a nil element when it is Nothing.
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Notes() As QueryResult
            Get
                Return Me.NotesField
            End Get
            Set
                Me.NotesField = value
                Me.RaisePropertyChanged("Notes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property NotesAndAttachments() As QueryResult
            Get
                Return Me.NotesAndAttachmentsField
            End Get
            Set
                Me.NotesAndAttachmentsField = value
                Me.RaisePropertyChanged("NotesAndAttachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property Owner() As Name
            Get
                Return Me.OwnerField
            End Get
            Set
                ' Stores the owner reference without touching OwnerId, so the two can disagree
                ' unless the caller sets both.
                Me.OwnerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property OwnerId() As String
            Get
                Return Me.OwnerIdField
            End Get
            Set
                Me.OwnerIdField = value
                Me.RaisePropertyChanged("OwnerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property ProcessInstances() As QueryResult
            Get
                Return Me.ProcessInstancesField
            End Get
            Set
                Me.ProcessInstancesField = value
                Me.RaisePropertyChanged("ProcessInstances")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property ProcessSteps() As QueryResult
            Get
                Return Me.ProcessStepsField
            End Get
            Set
                Me.ProcessStepsField = value
                Me.RaisePropertyChanged("ProcessSteps")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.SystemModstampField
            End Get
            Set
                ' SystemModstamp follows the same rule as the other dates: the value alone does
                ' not cause an element to be written.
                Me.SystemModstampField = value
                Me.RaisePropertyChanged("SystemModstamp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SystemModstampSpecified() As Boolean
            Get
                Return Me.SystemModstampFieldSpecified
            End Get
            Set
                Me.SystemModstampFieldSpecified = value
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                Return Me.UserRecordAccessField
            End Get
            Set
                Me.UserRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property billing_aggregate__c() As System.Nullable(Of Double)
            Get
                Return Me.billing_aggregate__cField
            End Get
            Set
                ' For example, setting this to 12.5 while billing_aggregate__cSpecified stays
                ' False writes no element at all. Setting the flag to True writes 12.5. Setting
                ' the value to Nothing with the flag True writes a nil element.
                Me.billing_aggregate__cField = value
                Me.RaisePropertyChanged("billing_aggregate__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property billing_aggregate__cSpecified() As Boolean
            Get
                Return Me.billing_aggregate__cFieldSpecified
            End Get
            Set
                ' Setting the flag raises a separate notification named
                ' billing_aggregate__cSpecified, so listeners see two notifications when both the
                ' value and the flag change.
                Me.billing_aggregate__cFieldSpecified = value
                Me.RaisePropertyChanged("billing_aggregate__cSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class system_setting__History
        Inherits sObject
        
        ''' <summary>
        ''' Change-history entry for the settings record: who changed it and when, which field
        ''' changed, its old and new values, and the parent record. Here CreatedBy is typed Name
        ''' rather than User, so the creator deserializes into a Name instance.
        ''' </summary>
        Private CreatedByField As Name
        
        Private CreatedByIdField As String
        
        Private CreatedDateField As System.Nullable(Of Date)
        
        Private CreatedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs Field, the text naming the changed field. Nothing here checks it against the
        ''' parent's property names.
        ''' </summary>
        Private FieldField As String
        
        Private IsDeletedField As System.Nullable(Of Boolean)
        
        Private IsDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Old and new values are typed Object because the changed field can be of any type.
        ''' XmlSerializer writes the runtime type as an xsi:type attribute and uses that attribute
        ''' to choose the type when reading.
        ''' </summary>
        Private NewValueField As Object
        
        Private OldValueField As Object
        
        ''' <summary>
        ''' Typed as the concrete settings class, so a history entry can carry an embedded copy of
        ''' its parent as it was sent or received.
        ''' </summary>
        Private ParentField As system_setting__c
        
        ''' <summary>
        ''' Stored independently of ParentField, and no code here derives one from the other.
        ''' </summary>
        Private ParentIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As Name
            Get
                Return Me.CreatedByField
            End Get
            Set
                Me.CreatedByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CreatedById() As String
            Get
                Return Me.CreatedByIdField
            End Get
            Set
                Me.CreatedByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.CreatedDateField
            End Get
            Set
                ' Same rule as the settings record: this setter does not set CreatedDateSpecified,
                ' so the date is omitted until the flag is raised.
                Me.CreatedDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.CreatedDateFieldSpecified
            End Get
            Set
                Me.CreatedDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Field() As String
            Get
                Return Me.FieldField
            End Get
            Set
                ' Stores the field name as given. Nothing, an empty string and an unknown name are
                ' all accepted.
                Me.FieldField = value
                Me.RaisePropertyChanged("Field")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.IsDeletedField
            End Get
            Set
                Me.IsDeletedField = value
                Me.RaisePropertyChanged("IsDeleted")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsDeletedSpecified() As Boolean
            Get
                Return Me.IsDeletedFieldSpecified
            End Get
            Set
                Me.IsDeletedFieldSpecified = value
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property NewValue() As Object
            Get
                Return Me.NewValueField
            End Get
            Set
                ' No conversion happens here. The serializer later writes whatever runtime type
                ' was assigned, and a value of Nothing becomes a nil element because IsNullable is
                ' true.
                Me.NewValueField = value
                Me.RaisePropertyChanged("NewValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property OldValue() As Object
            Get
                Return Me.OldValueField
            End Get
            Set
                Me.OldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As system_setting__c
            Get
                Return Me.ParentField
            End Get
            Set
                ' Assigning Parent does not update ParentId, so callers that send both must keep
                ' them consistent themselves.
                Me.ParentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property ParentId() As String
            Get
                Return Me.ParentIdField
            End Get
            Set
                ' The identifier is stored as text, with no format or length check.
                Me.ParentIdField = value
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
    Public Class support_workers__History
        Inherits sObject
        
        ''' <summary>
        ''' History entry for support_workers__c records. Its members, Order numbers, nullability
        ''' and Specified pairs match system_setting__History one for one, except for Parent's type.
        ''' A change made to the shared members of one class is not carried over to the other.
        ''' </summary>
        Private CreatedByField As Name
        
        Private CreatedByIdField As String
        
        Private CreatedDateField As System.Nullable(Of Date)
        
        Private CreatedDateFieldSpecified As Boolean
        
        Private FieldField As String
        
        Private IsDeletedField As System.Nullable(Of Boolean)
        
        Private IsDeletedFieldSpecified As Boolean
        
        Private NewValueField As Object
        
        Private OldValueField As Object
        
        ''' <summary>
        ''' Typed as support_workers__c, so this history entry can only embed a record of that
        ''' class, and ParentId is kept apart from it.
        ''' </summary>
        Private ParentField As support_workers__c
        
        Private ParentIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As Name
            Get
                Return Me.CreatedByField
            End Get
            Set
                Me.CreatedByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CreatedById() As String
            Get
                Return Me.CreatedByIdField
            End Get
            Set
                Me.CreatedByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.CreatedDateField
            End Get
            Set
                ' Leaves CreatedDateSpecified as it was, so both the value and the flag must be
                ' set for the date to be serialized.
                Me.CreatedDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.CreatedDateFieldSpecified
            End Get
            Set
                Me.CreatedDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Field() As String
            Get
                Return Me.FieldField
            End Get
            Set
                ' Accepts any text as the changed field's name, including Nothing, which is
                ' written as a nil element.
                Me.FieldField = value
                Me.RaisePropertyChanged("Field")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.IsDeletedField
            End Get
            Set
                Me.IsDeletedField = value
                Me.RaisePropertyChanged("IsDeleted")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsDeletedSpecified() As Boolean
            Get
                Return Me.IsDeletedFieldSpecified
            End Get
            Set
                Me.IsDeletedFieldSpecified = value
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property NewValue() As Object
            Get
                Return Me.NewValueField
            End Get
            Set
                ' The runtime type of the assigned object decides the xsi:type written for
                ' NewValue. OldValue is independent and may hold a different type.
                Me.NewValueField = value
                Me.RaisePropertyChanged("NewValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property OldValue() As Object
            Get
                Return Me.OldValueField
            End Get
            Set
                Me.OldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As support_workers__c
            Get
                Return Me.ParentField
            End Get
            Set
                ' Replaces the embedded parent without touching ParentId.
                Me.ParentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property ParentId() As String
            Get
                Return Me.ParentIdField
            End Get
            Set
                ' Raises its notification after storing the value, so a listener reading ParentId
                ' during the notification sees the new identifier.
                Me.ParentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
    
End Namespace
