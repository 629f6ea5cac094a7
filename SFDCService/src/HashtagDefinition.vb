' Represents one hashtag definition record as a serializable data object, holding the Name and
' NameNorm strings, a count and two timestamps. Each property is a bare field accessor. The three
' value-typed members, CreatedDate, HashtagCount and SystemModstamp, are each paired with a
' Specified flag that decides whether the serializer writes them.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class HashtagDefinition
    Inherits sObject
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' An Integer count with no range check. Zero is a real value distinct from Nothing, and
    ''' neither is sent unless hashtagCountFieldSpecified is True.
    ''' </summary>
    Private hashtagCountField As System.Nullable(Of Integer)
    
    Private hashtagCountFieldSpecified As Boolean
    
    Private nameField As String
    
    ''' <summary>
    ''' Stored independently of nameField. Nothing here derives it from Name, so updating Name
    ''' leaves it unchanged.
    ''' </summary>
    Private nameNormField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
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
    Public Property HashtagCount() As System.Nullable(Of Integer)
        Get
            Return Me.hashtagCountField
        End Get
        Set
            Me.hashtagCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' After deserialization, this is True only when the response contained a HashtagCount element,
    ''' which lets callers tell an absent count from a zero one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HashtagCountSpecified() As Boolean
        Get
            Return Me.hashtagCountFieldSpecified
        End Get
        Set
            Me.hashtagCountFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NameNorm() As String
        Get
            Return Me.nameNormField
        End Get
        Set
            Me.nameNormField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an ordinary datetime like CreatedDate, so the time of day is kept, unlike
    ''' properties marked with the date data type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class
