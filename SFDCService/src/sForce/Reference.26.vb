' Defines five record classes, each derived from sObject, which XmlSerializer maps to and from
' elements in the enterprise SOAP object namespace. Each class holds private backing fields
' exposed through properties whose setters store the value and then call RaisePropertyChanged with
' the property's name. Value-type fields are Nullable and paired with an XmlIgnore'd ...Specified
' flag, which the serializer checks before writing the element and sets to True when it reads one.
' String and object fields have no flag and are written as nil elements when Nothing. A related
' record is carried twice, as an object reference and as a separate Id string, and nothing here
' keeps the two in step.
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
    ''' The attribute block is the same on every class here: XmlType binds the class to the
    ''' enterprise object namespace so serialized elements carry that namespace, Serializable
    ''' permits runtime serialization, DebuggerStepThrough makes the debugger step over these
    ''' trivial accessors, and DesignerCategory("code") keeps the designer from treating the class
    ''' as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientBrowser
        Inherits sObject
        
        ''' <summary>
        ''' Nullable so that "no date" can be held as Nothing, but whether the element is sent at
        ''' all is decided by createdDateFieldSpecified, not by this value.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Serialization flag for createdDateField; it starts False, so a freshly constructed
        ''' object omits CreatedDate from its XML until a caller sets CreatedDateSpecified to True.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private fullUserAgentField As String
        
        Private lastUpdateField As System.Nullable(Of Date)
        
        Private lastUpdateFieldSpecified As Boolean
        
        Private proxyInfoField As String
        
        ''' <summary>
        ''' Object form of the related user, serialized as a nested element; it is stored
        ''' independently of usersIdField, so assigning one leaves the other unchanged.
        ''' </summary>
        Private usersField As User
        
        ''' <summary>
        ''' Id form of the related user; setting Users does not fill this in, and setting this does
        ''' not load Users.
        ''' </summary>
        Private usersIdField As String
        
        ''' <summary>
        ''' Order fixes the element position within this class (CreatedDate first, UsersId last at
        ''' 5); once any member uses Order, XmlSerializer requires every serialized member of the
        ''' class to have one, so a new property needs the next free number. IsNullable:=true means
        ''' a Nothing value is written as an element marked xsi:nil instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
                ' The name is passed as a literal, so renaming the property without changing this
                ' string would report a name that no longer exists.
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; XmlSerializer pairs it with CreatedDate purely
        ''' by the "Specified" suffix, so renaming either property breaks the pairing silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Setting the flag does not touch the date itself. Example: CreatedDate = some
                ' date with the flag False sends no element; the flag True with CreatedDate =
                ' Nothing sends a nil element; both set sends the date.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String-typed, so there is no Specified companion; Nothing is sent as a nil element and
        ''' an empty string as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property FullUserAgent() As String
            Get
                Return Me.fullUserAgentField
            End Get
            Set
                Me.fullUserAgentField = value
                Me.RaisePropertyChanged("FullUserAgent")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places LastUpdate after FullUserAgent and before ProxyInfo in the serialized
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property LastUpdate() As System.Nullable(Of Date)
            Get
                Return Me.lastUpdateField
            End Get
            Set
                Me.lastUpdateField = value
                Me.RaisePropertyChanged("LastUpdate")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization this reads True only if a LastUpdate element was present in the
        ''' incoming XML, which lets a caller tell "absent" apart from "present but nil".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastUpdateSpecified() As Boolean
            Get
                Return Me.lastUpdateFieldSpecified
            End Get
            Set
                Me.lastUpdateFieldSpecified = value
                Me.RaisePropertyChanged("LastUpdateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property ProxyInfo() As String
            Get
                Return Me.proxyInfoField
            End Get
            Set
                Me.proxyInfoField = value
                Me.RaisePropertyChanged("ProxyInfo")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds whole nested User data when the response includes it; Nothing here says nothing
        ''' about whether UsersId is populated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Users() As User
            Get
                Return Me.usersField
            End Get
            Set
                Me.usersField = value
                Me.RaisePropertyChanged("Users")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of the class (Order 5); appending a property after it would take Order 6.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property UsersId() As String
            Get
                Return Me.usersIdField
            End Get
            Set
                Me.usersIdField = value
                Me.RaisePropertyChanged("UsersId")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same serialization attributes as the other records, so ChatterActivity is read and written
    ''' in the same namespace and with the same Specified rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChatterActivity
        Inherits sObject
        
        ''' <summary>
        ''' Three states are possible: Nothing, zero, or a positive count. Example: sending a count
        ''' of 0 needs CommentCount = 0 and CommentCountSpecified = True; leaving the flag False
        ''' omits the element even though the value is 0.
        ''' </summary>
        Private commentCountField As System.Nullable(Of Integer)
        
        Private commentCountFieldSpecified As Boolean
        
        Private commentReceivedCountField As System.Nullable(Of Integer)
        
        Private commentReceivedCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same Nullable-plus-flag pattern as the counts; no range check is applied to the stored
        ''' integer.
        ''' </summary>
        Private influenceRawRankField As System.Nullable(Of Integer)
        
        Private influenceRawRankFieldSpecified As Boolean
        
        Private likeReceivedCountField As System.Nullable(Of Integer)
        
        Private likeReceivedCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string id, so unlike its Nullable neighbours it has no Specified flag and is emitted
        ''' whenever the object is serialized.
        ''' </summary>
        Private parentIdField As String
        
        Private postCountField As System.Nullable(Of Integer)
        
        Private postCountFieldSpecified As Boolean
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' First element (Order 0); the Order values continue 1 to 6 down the class, with ParentId
        ''' at 4 interleaved among the counts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CommentCount() As System.Nullable(Of Integer)
            Get
                Return Me.commentCountField
            End Get
            Set
                Me.commentCountField = value
                Me.RaisePropertyChanged("CommentCount")
            End Set
        End Property
        
        ''' <summary>
        ''' Read by XmlSerializer when writing and set by it when reading; the setter still calls
        ''' RaisePropertyChanged, so a listener sees flag changes as well as value changes.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommentCountSpecified() As Boolean
            Get
                Return Me.commentCountFieldSpecified
            End Get
            Set
                Me.commentCountFieldSpecified = value
                Me.RaisePropertyChanged("CommentCountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CommentReceivedCount() As System.Nullable(Of Integer)
            Get
                Return Me.commentReceivedCountField
            End Get
            Set
                Me.commentReceivedCountField = value
                Me.RaisePropertyChanged("CommentReceivedCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommentReceivedCountSpecified() As Boolean
            Get
                Return Me.commentReceivedCountFieldSpecified
            End Get
            Set
                Me.commentReceivedCountFieldSpecified = value
                Me.RaisePropertyChanged("CommentReceivedCountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property InfluenceRawRank() As System.Nullable(Of Integer)
            Get
                Return Me.influenceRawRankField
            End Get
            Set
                Me.influenceRawRankField = value
                Me.RaisePropertyChanged("InfluenceRawRank")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property InfluenceRawRankSpecified() As Boolean
            Get
                Return Me.influenceRawRankFieldSpecified
            End Get
            Set
                Me.influenceRawRankFieldSpecified = value
                Me.RaisePropertyChanged("InfluenceRawRankSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property LikeReceivedCount() As System.Nullable(Of Integer)
            Get
                Return Me.likeReceivedCountField
            End Get
            Set
                Me.likeReceivedCountField = value
                Me.RaisePropertyChanged("LikeReceivedCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LikeReceivedCountSpecified() As Boolean
            Get
                Return Me.likeReceivedCountFieldSpecified
            End Get
            Set
                Me.likeReceivedCountFieldSpecified = value
                Me.RaisePropertyChanged("LikeReceivedCountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 sits between LikeReceivedCount (3) and PostCount (5); moving it changes the
        ''' element sequence the serializer writes and expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other counts, a value assigned here is not sent until PostCountSpecified is
        ''' also set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property PostCount() As System.Nullable(Of Integer)
            Get
                Return Me.postCountField
            End Get
            Set
                Me.postCountField = value
                Me.RaisePropertyChanged("PostCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PostCountSpecified() As Boolean
            Get
                Return Me.postCountFieldSpecified
            End Get
            Set
                Me.postCountFieldSpecified = value
                Me.RaisePropertyChanged("PostCountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of ChatterActivity (Order 6).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        ''' Paired with SystemModstamp by name; both must be renamed together or the serializer
        ''' stops honouring the flag.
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
    ''' CategoryNode uses the same attribute set, and its elements run from CreatedBy at Order 0 to
    ''' SystemModstamp at Order 10.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CategoryNode
        Inherits sObject
        
        ''' <summary>
        ''' Paired with createdByIdField; as elsewhere, the object and the id are separate fields
        ''' with no code linking them.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string label with no flag; Nothing is written as nil because of IsNullable on its
        ''' property.
        ''' </summary>
        Private masterLabelField As String
        
        Private parentIdField As String
        
        ''' <summary>
        ''' Nullable integer with its own flag below; a sort position of 0 is only sent when
        ''' sortOrderFieldSpecified is True.
        ''' </summary>
        Private sortOrderField As System.Nullable(Of Integer)
        
        Private sortOrderFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as free text; no check here limits it to particular values.
        ''' </summary>
        Private sortStyleField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.lastModifiedByIdField
            End Get
            Set
                Me.lastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property MasterLabel() As String
            Get
                Return Me.masterLabelField
            End Get
            Set
                Me.masterLabelField = value
                Me.RaisePropertyChanged("MasterLabel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8, between ParentId (7) and SortStyle (9).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property SortOrder() As System.Nullable(Of Integer)
            Get
                Return Me.sortOrderField
            End Get
            Set
                Me.sortOrderField = value
                Me.RaisePropertyChanged("SortOrder")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: SortOrder = 3 with this flag False produces no SortOrder element; setting the
        ''' flag True produces one holding 3.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SortOrderSpecified() As Boolean
            Get
                Return Me.sortOrderFieldSpecified
            End Get
            Set
                Me.sortOrderFieldSpecified = value
                Me.RaisePropertyChanged("SortOrderSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property SortStyle() As String
            Get
                Return Me.sortStyleField
            End Get
            Set
                Me.sortStyleField = value
                Me.RaisePropertyChanged("SortStyle")
            End Set
        End Property
        
        ''' <summary>
        ''' Final element (Order 10); a new property appended to CategoryNode would use Order 11.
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
    End Class
    
    ''' <summary>
    ''' CategoryData shares the attribute set, with elements ordered from CategoryNodeId at 0 to
    ''' SystemModstamp at 9.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CategoryData
        Inherits sObject
        
        Private categoryNodeIdField As String
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Nullable Boolean gives True, False or Nothing, and the flag below adds a fourth case,
        ''' not sent at all; False is only sent when both the value and the flag are set.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' String id with no Specified flag, serialized at Order 8.
        ''' </summary>
        Private relatedSobjectIdField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CategoryNodeId() As String
            Get
                Return Me.categoryNodeIdField
            End Get
            Set
                Me.categoryNodeIdField = value
                Me.RaisePropertyChanged("CategoryNodeId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CreatedBy() As User
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CreatedById() As String
            Get
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        ''' Order 4; this deleted marker is written only when IsDeletedSpecified is True, even if
        ''' the value is False.
        ''' </summary>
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
        
        ''' <summary>
        ''' After reading XML this is True only when an IsDeleted element was present, so False here
        ''' means the element was missing, not that the value was False.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.lastModifiedByIdField
            End Get
            Set
                Me.lastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        ''' Carries the related record only as an id string; there is no object-typed companion
        ''' property for it in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property RelatedSobjectId() As String
            Get
                Return Me.relatedSobjectIdField
            End Get
            Set
                Me.relatedSobjectIdField = value
                Me.RaisePropertyChanged("RelatedSobjectId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    
    ''' <summary>
    ''' CaseTeamTemplateRecord has the same attributes and links two records, a Case and a
    ''' CaseTeamTemplate, each held both as an object and as an id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CaseTeamTemplateRecord
        Inherits sObject
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' The brackets around Case escape the Visual Basic keyword so it can be used as a type
        ''' name.
        ''' </summary>
        Private parentField As [Case]
        
        Private parentIdField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' Object form of the team template; teamTemplateIdField holds the id form separately.
        ''' </summary>
        Private teamTemplateField As CaseTeamTemplate
        
        Private teamTemplateIdField As String
        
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
        ''' Order 3; a nested Case is serialized as a child element, or as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Parent() As [Case]
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        ''' Setting TeamTemplate does not fill in TeamTemplateId; callers that need both must set
        ''' both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property TeamTemplate() As CaseTeamTemplate
            Get
                Return Me.teamTemplateField
            End Get
            Set
                Me.teamTemplateField = value
                Me.RaisePropertyChanged("TeamTemplate")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of the class (Order 7); it is a string, so it has no Specified flag and is
        ''' written as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property TeamTemplateId() As String
            Get
                Return Me.teamTemplateIdField
            End Get
            Set
                Me.teamTemplateIdField = value
                Me.RaisePropertyChanged("TeamTemplateId")
            End Set
        End Property
    End Class
    
End Namespace
