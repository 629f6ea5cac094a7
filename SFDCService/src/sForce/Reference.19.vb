' Defines data classes that map records in an enterprise SOAP object namespace to and from XML
' through the .NET XmlSerializer: an approval process instance, its steps, its combined history
' rows, and the change-history rows of a price book. Each class derives from sObject and keeps one
' private backing field per element. Each public setter stores the value first and then passes the
' property's own name to the inherited RaisePropertyChanged. Value-typed elements are nullable and
' paired with an XmlIgnore'd Boolean Specified flag that the serializer checks before writing, so
' callers must set value and flag together. Element sequence on the wire follows the Order numbers
' on the properties, and related records nest through properties typed as other classes or as
' QueryResult.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProcessInstance
        Inherits sObject
        
        ''' <summary>
        ''' Related records are held as full objects next to their Id strings, and the two are
        ''' stored independently, so setting CreatedBy does not update CreatedById or the reverse.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Dates are Nullable so a nil value can be represented, but whether the element is written
        ''' at all is decided by createdDateFieldSpecified, not by whether this field is Nothing.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Defaults to False, so a freshly constructed instance leaves CreatedDate out of
        ''' serialized output until the flag is set; when XmlSerializer reads an incoming
        ''' CreatedDate element it sets this flag to True.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private statusField As String
        
        ''' <summary>
        ''' Child collections are held as QueryResult objects rather than arrays, so one record can
        ''' carry a nested query result inside its own XML.
        ''' </summary>
        Private stepsField As QueryResult
        
        Private stepsAndWorkitemsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private targetObjectField As Name
        
        Private targetObjectIdField As String
        
        Private workitemsField As QueryResult
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing value serialize as an element marked xsi:nil instead of
        ''' being dropped, and a nil element read back yields Nothing; reference-typed properties
        ''' like this one have no Specified flag, so Nothing is their only way to express absence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As User
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                ' The field is assigned before the notification, so a handler that reads CreatedBy
                ' during the callback already sees the new value; there is no equality check, so
                ' assigning the same value again still notifies.
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        ''' <summary>
        ''' Order numbers fix the element sequence in the XML, here 0 through 13; once any member of
        ''' a type carries an Order, XmlSerializer requires every serialized member of that type to
        ''' carry one, so a property added here needs its own unused number.
        ''' </summary>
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
        
        ''' <summary>
        ''' Worked example: giving CreatedDate a value while CreatedDateSpecified stays False leaves
        ''' the element out of the output entirely, whereas setting the flag True with CreatedDate
        ''' still Nothing writes a nil CreatedDate element.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer pairs it with CreatedDate
        ''' purely by the name pattern of the property name plus Specified, so renaming either
        ''' property silently breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
                ' The flag notifies separately from CreatedDate, so a caller that sets both gets
                ' two notifications, in the order of its own assignments.
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Once IsDeletedSpecified is True this Nullable Boolean gives three states on the wire:
        ''' true, false, or nil when the field holds Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        ''' Follows the same rule as CreatedDateSpecified: deserialization sets it True only when an
        ''' IsDeleted element was present in the input.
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
        ''' Typed as User like CreatedBy, so the serializer expects that type's element layout here;
        ''' Pricebook2History types its own CreatedBy as Name instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        ''' <summary>
        ''' To the serializer LastModifiedById is a separate element from LastModifiedBy, so a
        ''' record may carry one without the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Deserializing a record that lacks this element leaves the date as Nothing and
        ''' LastModifiedDateSpecified as False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        ''' Status is a free string with no allowed-value check, so any text received or assigned
        ''' passes through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        ''' <summary>
        ''' Steps, StepsAndWorkitems and Workitems are three separate QueryResult slots at Orders 8,
        ''' 9 and 13; each is written from its own field only, and nothing here keeps their contents
        ''' consistent with one another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property Steps() As QueryResult
            Get
                Return Me.stepsField
            End Get
            Set
                Me.stepsField = value
                Me.RaisePropertyChanged("Steps")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property StepsAndWorkitems() As QueryResult
            Get
                Return Me.stepsAndWorkitemsField
            End Get
            Set
                Me.stepsAndWorkitemsField = value
                Me.RaisePropertyChanged("StepsAndWorkitems")
            End Set
        End Property
        
        ''' <summary>
        ''' SystemModstamp uses the same value-plus-flag scheme as CreatedDate, so leaving
        ''' SystemModstampSpecified False omits it no matter what date is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
        ''' TargetObject is typed as Name while TargetObjectId holds the Id string; as with the
        ''' other pairs, assigning one does not change the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property TargetObject() As Name
            Get
                Return Me.targetObjectField
            End Get
            Set
                Me.targetObjectField = value
                Me.RaisePropertyChanged("TargetObject")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property TargetObjectId() As String
            Get
                Return Me.targetObjectIdField
            End Get
            Set
                Me.targetObjectIdField = value
                Me.RaisePropertyChanged("TargetObjectId")
            End Set
        End Property
        
        ''' <summary>
        ''' Workitems comes last at Order 13, after TargetObjectId, so on the wire it follows the
        ''' target elements and is separated from Steps.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Workitems() As QueryResult
            Get
                Return Me.workitemsField
            End Get
            Set
                Me.workitemsField = value
                Me.RaisePropertyChanged("Workitems")
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProcessInstanceStep
        Inherits sObject
        
        ''' <summary>
        ''' Actor and OriginalActor are kept as separate object-and-Id pairs, so a step can hold
        ''' different values for each.
        ''' </summary>
        Private actorField As Name
        
        Private actorIdField As String
        
        Private commentsField As String
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private originalActorField As Name
        
        Private originalActorIdField As String
        
        ''' <summary>
        ''' A step refers back to its parent through a full ProcessInstance, which can itself hold
        ''' QueryResult children; XmlSerializer follows object references and does not support
        ''' cycles, so a step must not be reachable from the parent it points to when the graph is
        ''' serialized.
        ''' </summary>
        Private processInstanceField As ProcessInstance
        
        Private processInstanceIdField As String
        
        Private stepStatusField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' Orders in this class run 0 to 11 with Actor first, and CreatedBy sits at Order 3 here
        ''' but at 0 in ProcessInstance, so sequences belong to each class and cannot be copied
        ''' between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Actor() As Name
            Get
                Return Me.actorField
            End Get
            Set
                Me.actorField = value
                Me.RaisePropertyChanged("Actor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ActorId() As String
            Get
                Return Me.actorIdField
            End Get
            Set
                Me.actorIdField = value
                Me.RaisePropertyChanged("ActorId")
            End Set
        End Property
        
        ''' <summary>
        ''' Comments is stored unchecked, and Nothing is written as a nil element rather than an
        ''' empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
                Me.RaisePropertyChanged("Comments")
            End Set
        End Property
        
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
        ''' OriginalActor is stored apart from Actor, and assigning one never changes the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property OriginalActor() As Name
            Get
                Return Me.originalActorField
            End Get
            Set
                Me.originalActorField = value
                Me.RaisePropertyChanged("OriginalActor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property OriginalActorId() As String
            Get
                Return Me.originalActorIdField
            End Get
            Set
                Me.originalActorIdField = value
                Me.RaisePropertyChanged("OriginalActorId")
            End Set
        End Property
        
        ''' <summary>
        ''' The property has the same name as its type; inside this class an unqualified
        ''' ProcessInstance in a type position still means the class, but in an expression it binds
        ''' to this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property ProcessInstance() As ProcessInstance
            Get
                Return Me.processInstanceField
            End Get
            Set
                Me.processInstanceField = value
                Me.RaisePropertyChanged("ProcessInstance")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property ProcessInstanceId() As String
            Get
                Return Me.processInstanceIdField
            End Get
            Set
                Me.processInstanceIdField = value
                Me.RaisePropertyChanged("ProcessInstanceId")
            End Set
        End Property
        
        ''' <summary>
        ''' StepStatus is a free string that is read and written unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property StepStatus() As String
            Get
                Return Me.stepStatusField
            End Get
            Set
                Me.stepStatusField = value
                Me.RaisePropertyChanged("StepStatus")
            End Set
        End Property
        
        ''' <summary>
        ''' SystemModstamp is the last element here at Order 11, and like CreatedDate it is written
        ''' only when SystemModstampSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProcessInstanceHistory
        Inherits sObject
        
        ''' <summary>
        ''' The history class carries every element of ProcessInstanceStep plus IsDeleted,
        ''' IsPending, RemindersSent and the target pair, which gives it five Specified flags, the
        ''' most of any class here.
        ''' </summary>
        Private actorField As Name
        
        Private actorIdField As String
        
        Private commentsField As String
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Once its flag is True, IsPending can carry true, false, or nil.
        ''' </summary>
        Private isPendingField As System.Nullable(Of Boolean)
        
        Private isPendingFieldSpecified As Boolean
        
        Private originalActorField As Name
        
        Private originalActorIdField As String
        
        Private processInstanceField As ProcessInstance
        
        Private processInstanceIdField As String
        
        ''' <summary>
        ''' Worked example: a RemindersSent of 0 with RemindersSentSpecified False is omitted, while
        ''' 0 with the flag True is written as 0, so a zero count stays distinct from an absent one.
        ''' </summary>
        Private remindersSentField As System.Nullable(Of Integer)
        
        Private remindersSentFieldSpecified As Boolean
        
        Private stepStatusField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private targetObjectField As Name
        
        Private targetObjectIdField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Actor() As Name
            Get
                Return Me.actorField
            End Get
            Set
                Me.actorField = value
                Me.RaisePropertyChanged("Actor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ActorId() As String
            Get
                Return Me.actorIdField
            End Get
            Set
                Me.actorIdField = value
                Me.RaisePropertyChanged("ActorId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
                Me.RaisePropertyChanged("Comments")
            End Set
        End Property
        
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
        ''' IsPending sits at Order 7 between IsDeleted and OriginalActor, and the extra elements
        ''' shift every later Order relative to ProcessInstanceStep; for example StepStatus is 10
        ''' there but 13 here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property IsPending() As System.Nullable(Of Boolean)
            Get
                Return Me.isPendingField
            End Get
            Set
                Me.isPendingField = value
                Me.RaisePropertyChanged("IsPending")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsPendingSpecified() As Boolean
            Get
                Return Me.isPendingFieldSpecified
            End Get
            Set
                Me.isPendingFieldSpecified = value
                Me.RaisePropertyChanged("IsPendingSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property OriginalActor() As Name
            Get
                Return Me.originalActorField
            End Get
            Set
                Me.originalActorField = value
                Me.RaisePropertyChanged("OriginalActor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property OriginalActorId() As String
            Get
                Return Me.originalActorIdField
            End Get
            Set
                Me.originalActorIdField = value
                Me.RaisePropertyChanged("OriginalActorId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property ProcessInstance() As ProcessInstance
            Get
                Return Me.processInstanceField
            End Get
            Set
                Me.processInstanceField = value
                Me.RaisePropertyChanged("ProcessInstance")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property ProcessInstanceId() As String
            Get
                Return Me.processInstanceIdField
            End Get
            Set
                Me.processInstanceIdField = value
                Me.RaisePropertyChanged("ProcessInstanceId")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting RemindersSent does not touch RemindersSentSpecified, so a caller that changes
        ''' the count must also set the flag True for the new value to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property RemindersSent() As System.Nullable(Of Integer)
            Get
                Return Me.remindersSentField
            End Get
            Set
                Me.remindersSentField = value
                Me.RaisePropertyChanged("RemindersSent")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer reads this flag before writing RemindersSent and sets it when reading one
        ''' in; its notification is independent of the one RemindersSent raises.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RemindersSentSpecified() As Boolean
            Get
                Return Me.remindersSentFieldSpecified
            End Get
            Set
                Me.remindersSentFieldSpecified = value
                Me.RaisePropertyChanged("RemindersSentSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property StepStatus() As String
            Get
                Return Me.stepStatusField
            End Get
            Set
                Me.stepStatusField = value
                Me.RaisePropertyChanged("StepStatus")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        ''' TargetObject and TargetObjectId close the sequence at Orders 15 and 16, after the system
        ''' timestamp.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property TargetObject() As Name
            Get
                Return Me.targetObjectField
            End Get
            Set
                Me.targetObjectField = value
                Me.RaisePropertyChanged("TargetObject")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property TargetObjectId() As String
            Get
                Return Me.targetObjectIdField
            End Get
            Set
                Me.targetObjectIdField = value
                Me.RaisePropertyChanged("TargetObjectId")
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Pricebook2History
        Inherits sObject
        
        ''' <summary>
        ''' Here CreatedBy is typed as Name rather than User, so code that handles created-by
        ''' objects the same way across these classes must accept both types.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Field, OldValue and NewValue are stored independently, and nothing here checks them
        ''' against each other.
        ''' </summary>
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared as Object so values of different types can be carried; XmlSerializer writes the
        ''' runtime type into xsi:type and rebuilds the value from the type the element declares
        ''' when reading, so a value whose type the serializer has not been told about raises an
        ''' error when written.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        Private pricebook2Field As Pricebook2
        
        Private pricebook2IdField As String
        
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
        
        ''' <summary>
        ''' Order numbers restart in each class; this one uses 0 through 8.
        ''' </summary>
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
        
        ''' <summary>
        ''' CreatedDateSpecified and IsDeletedSpecified are the only flags in this class, and the
        ''' Object-typed values have none, so their absence can be expressed only by Nothing.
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
        ''' NewValue and OldValue are the only Object-typed elements in the file; IsNullable:=true
        ''' lets either be Nothing, which is written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property NewValue() As Object
            Get
                Return Me.newValueField
            End Get
            Set
                Me.newValueField = value
                Me.RaisePropertyChanged("NewValue")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Pricebook2 and Pricebook2Id end the sequence at Orders 7 and 8, and like the other
        ''' object-and-Id pairs they are set independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Pricebook2() As Pricebook2
            Get
                Return Me.pricebook2Field
            End Get
            Set
                Me.pricebook2Field = value
                Me.RaisePropertyChanged("Pricebook2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property Pricebook2Id() As String
            Get
                Return Me.pricebook2IdField
            End Get
            Set
                Me.pricebook2IdField = value
                Me.RaisePropertyChanged("Pricebook2Id")
            End Set
        End Property
    End Class
    
End Namespace
