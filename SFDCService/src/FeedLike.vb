' Holds one like's data as plain properties that XmlSerializer turns into elements in the sobject
' namespace named below, alongside the members inherited from sObject. Each property reads and
' writes one private field with no checks or conversion, so whatever a caller assigns is what gets
' serialized. The two Nullable properties each pair with a hidden Boolean flag. The serializer
' reads the value and the flag together at write time, so the order in which a caller assigns them
' does not matter. When reading XML, the serializer sets a flag True for each such element it
' finds, so a received object that is sent back keeps those values.
Imports System.Xml.Serialization

''' <summary>
''' Like record. CreatedDate and IsDeleted are sent only while their Specified flags are True. Every
''' User and String property is always written, and Nothing becomes an xsi:nil element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class FeedLike
    Inherits sObject
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Starts as Nothing and is paired with createdDateFieldSpecified below, which starts False, so
    ''' a new instance omits CreatedDate until the flag is set.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedEntityIdField As String
    
    Private feedItemIdField As String
    
    Private insertedByField As User
    
    Private insertedByIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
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
    ''' XmlIgnore keeps the flag itself out of the XML, and the serializer finds it by the
    ''' CreatedDate name plus Specified. Assigning CreatedDate alone leaves this False, so a date
    ''' set without the flag is dropped from the request.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedEntityId() As String
        Get
            Return Me.feedEntityIdField
        End Get
        Set
            Me.feedEntityIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedItemId() As String
        Get
            Return Me.feedItemIdField
        End Get
        Set
            Me.feedItemIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' InsertedBy is a separate field from CreatedBy. Setting one never fills in the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InsertedBy() As User
        Get
            Return Me.insertedByField
        End Get
        Set
            Me.insertedByField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds its own string, written as is; nothing here derives it from InsertedBy.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InsertedById() As String
        Get
            Return Me.insertedByIdField
        End Get
        Set
            Me.insertedByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing with IsDeletedSpecified True sends xsi:nil, not false. A False flag omits the
    ''' element, which the serializer also defaults to.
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
    
    ''' <summary>
    ''' Example: IsDeleted = False with this flag True writes false, but the same value with the
    ''' flag False writes no element, so a reader cannot tell it from a value that was never set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
End Class
