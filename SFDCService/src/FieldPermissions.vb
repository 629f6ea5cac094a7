' Carries one field permission's data for XmlSerializer, and each property is a plain read and
' write of its private field. Three Nullable properties pair with XmlIgnore flags that the
' serializer finds by name and checks when writing. The flag decides whether the element appears,
' and the value decides what it says. No property checks or derives another, so only the caller
' keeps Parent consistent with ParentId and Field consistent with SobjectType. When XML is read,
' the serializer sets the flag of each such element that is present.
Imports System.Xml.Serialization

''' <summary>
''' Field permission record. PermissionsEdit, PermissionsRead and SystemModstamp are each sent only
''' while their own Specified flag is True. The String and PermissionSet properties are always
''' written, with xsi:nil for Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class FieldPermissions
    Inherits sObject
    
    Private fieldField As String
    
    Private parentField As PermissionSet
    
    Private parentIdField As String
    
    ''' <summary>
    ''' Holds one of three states, True, False or Nothing, and each is sent only when the flag field
    ''' below is True.
    ''' </summary>
    Private permissionsEditField As System.Nullable(Of Boolean)
    
    Private permissionsEditFieldSpecified As Boolean
    
    Private permissionsReadField As System.Nullable(Of Boolean)
    
    Private permissionsReadFieldSpecified As Boolean
    
    Private sobjectTypeField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain String with no format check in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Parent and ParentId are separate fields. Changing one does not update the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As PermissionSet
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' PermissionsEdit and PermissionsRead each carry their own flag. Setting
    ''' PermissionsEditSpecified does not cause PermissionsRead to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PermissionsEdit() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditField
        End Get
        Set
            Me.permissionsEditField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: PermissionsEdit = True with this left False sends no element, so the grant is
    ''' missing from the XML even though the property reads True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEditSpecified() As Boolean
        Get
            Return Me.permissionsEditFieldSpecified
        End Get
        Set
            Me.permissionsEditFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PermissionsRead() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsReadField
        End Get
        Set
            Me.permissionsReadField = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, this turns True when a PermissionsRead element is present, so checking it shows
    ''' whether the server sent the value at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsReadSpecified() As Boolean
        Get
            Return Me.permissionsReadFieldSpecified
        End Get
        Set
            Me.permissionsReadFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SobjectType() As String
        Get
            Return Me.sobjectTypeField
        End Get
        Set
            Me.sobjectTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes this Date as xs:dateTime, and its Kind decides the suffix: Utc adds Z,
    ''' Local adds the machine offset, and Unspecified adds neither.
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
    
    ''' <summary>
    ''' Independent of the two permission flags, so a timestamp can be sent with no permission
    ''' elements, and permission elements can be sent with no timestamp.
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
End Class
