' Holds one accepted-event-relation record as a passive property bag that XmlSerializer maps to
' and from elements in the urn:sobject.enterprise.soap.sforce.com namespace, on top of the sObject
' base type. Each property reads or writes only its own private backing field, with no validation
' and no cross-field updates. Reference-typed values that are Nothing are written as nil elements
' because of IsNullable. Each nullable date or Boolean is paired with an XmlIgnore'd Specified
' flag that decides whether its element is emitted at all, so a caller sets a value and its flag
' together before sending and checks the flag after receiving.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class AcceptedEventRelation
    Inherits sObject
    
    ''' <summary>
    ''' Expanded related user record, stored apart from createdByIdField, so assigning one never
    ''' fills in or clears the other; if both are set, both are serialized.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable so that "no value" can be held, but whether the element is sent depends on
    ''' createdDateFieldSpecified, not on whether this holds Nothing.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Defaults to False, so a fresh instance leaves CreatedDate out of outgoing XML even after a
    ''' date is assigned, until this flag is also set.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed as the bracketed [Event] class because Event is a Visual Basic keyword; the brackets
    ''' only escape the name and change nothing at run time.
    ''' </summary>
    Private eventField As [Event]
    
    Private eventIdField As String
    
    ''' <summary>
    ''' Three states matter on the wire: the element is missing, present but nil, or present with
    ''' true or false; this field plus isDeletedFieldSpecified together encode them.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed as Name rather than User, so the party on this row is carried by a different type than
    ''' CreatedBy and LastModifiedBy.
    ''' </summary>
    Private relationField As Name
    
    Private relationIdField As String
    
    Private respondedDateField As System.Nullable(Of Date)
    
    Private respondedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string with no check against any list of allowed responses; whatever is assigned is
    ''' serialized unchanged.
    ''' </summary>
    Private responseField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private typeField As String
    
    ''' <summary>
    ''' IsNullable makes a Nothing value serialize as an empty element marked xsi:nil="true" instead
    ''' of being dropped, so clearing this property still sends a CreatedBy element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML; XmlSerializer pairs it with CreatedDate by the
    ''' Specified naming pattern, writes CreatedDate only when it is True, and sets it to True when
    ''' the element appears in input. Example: CreatedDate = Date.Now with this False writes no
    ''' element; with this True and CreatedDate Nothing, a nil element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets exist only in source; the serialized element name is Event.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property [Event]() As [Event]
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EventId() As String
        Get
            Return Me.eventIdField
        End Get
        Set
            Me.eventIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: IsDeleted = False with IsDeletedSpecified = True writes false; the same value with
    ''' the flag left False writes nothing, so the receiver cannot tell it from an unset field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Relation() As Name
        Get
            Return Me.relationField
        End Get
        Set
            Me.relationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RelationId() As String
        Get
            Return Me.relationIdField
        End Get
        Set
            Me.relationIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other nullable dates, needs RespondedDateSpecified set to True to be written; after
    ''' reading, that flag tells a missing element apart from one that was present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RespondedDate() As System.Nullable(Of Date)
        Get
            Return Me.respondedDateField
        End Get
        Set
            Me.respondedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RespondedDateSpecified() As Boolean
        Get
            Return Me.respondedDateFieldSpecified
        End Get
        Set
            Me.respondedDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores any string, including Nothing, which goes out as a nil Response element
    ''' rather than being omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Response() As String
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for SystemModstamp to appear in outgoing XML; it carries no meaning of its own
    ''' beyond that.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free-form string; an empty string and Nothing serialize differently, the first as an empty
    ''' element and the second as a nil one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class
