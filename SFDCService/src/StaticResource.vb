' Holds a static resource record as a serializable data object: a binary body and its length,
' content type, cache control, name, namespace prefix, description and audit fields. The body
' travels in XML as base64 text and is exposed as a byte array, while the length sits in a
' separate field that nothing here derives from the array. Each property reads and writes one
' private field, and Nullable values reach the XML only when their Specified flags are True.
Option Strict Off
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class StaticResource
    Inherits sObject
    
    ''' <summary>
    ''' Converted to and from base64 text by the serializer because Body declares the base64Binary
    ''' data type, and a Nothing array becomes an xsi:nil element.
    ''' </summary>
    Private bodyField() As Byte
    
    ''' <summary>
    ''' Not computed from bodyField: after Body is replaced, BodyLength still holds whatever was
    ''' last assigned or read. Example: assigning a 3-byte array to Body on a new instance leaves
    ''' BodyLength at Nothing and BodyLengthSpecified False.
    ''' </summary>
    Private bodyLengthField As System.Nullable(Of Integer)
    
    Private bodyLengthFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string with no check against any allowed format; it is written as given, or as xsi:nil
    ''' when Nothing.
    ''' </summary>
    Private cacheControlField As String
    
    ''' <summary>
    ''' No check ties this string to the bytes in bodyField; the two are stored independently.
    ''' </summary>
    Private contentTypeField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' An ordinary string here, with no uniqueness or format rule applied by this class.
    ''' </summary>
    Private nameField As String
    
    Private namespacePrefixField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property Body() As Byte()
        Get
            ' Returns the stored array itself rather than a copy, so writing into the returned
            ' bytes changes this object's body.
            Return Me.bodyField
        End Get
        Set
            ' Keeps a reference to the caller's array, so later changes the caller makes to that
            ' array also appear here and in any later serialization.
            Me.bodyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BodyLength() As System.Nullable(Of Integer)
        Get
            ' Reports only what was stored, which may differ from Body.Length if the two were
            ' assigned separately.
            Return Me.bodyLengthField
        End Get
        Set
            Me.bodyLengthField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BodyLengthSpecified() As Boolean
        Get
            Return Me.bodyLengthFieldSpecified
        End Get
        Set
            ' Must be True for BodyLength to be written at all; leaving it False drops the element
            ' even when a length is stored.
            Me.bodyLengthFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CacheControl() As String
        Get
            Return Me.cacheControlField
        End Get
        Set
            Me.cacheControlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NamespacePrefix() As String
        Get
            ' Stored and returned as given; an empty string and Nothing remain distinct, and only
            ' Nothing is written as xsi:nil.
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' The serializer sets this when a SystemModstamp element is read; on an object built
            ' in code it stays False, so an assigned stamp is left out of the XML unless this flag
            ' is set.
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class
