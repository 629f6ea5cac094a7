' Carries one group membership for XmlSerializer, and each property reads and writes its private
' field with no checks. The SystemModstamp element appears only while its XmlIgnore flag is True.
' The serializer finds that flag by name and sets it on read when the element is present.
Imports System.Xml.Serialization

''' <summary>
''' Group membership record. Only SystemModstamp has a Specified flag. Group, GroupId and
''' UserOrGroupId are always written, as xsi:nil when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class GroupMember
    Inherits sObject
    
    Private groupField As Group
    
    Private groupIdField As String
    
    ''' <summary>
    ''' Starts as Nothing with the flag below False, so a new member sends no timestamp until
    ''' SystemModstampSpecified is set True.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userOrGroupIdField As String
    
    ''' <summary>
    ''' Group and GroupId are separate fields, so assigning one leaves the other unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Group() As Group
        Get
            Return Me.groupField
        End Get
        Set
            Me.groupField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property GroupId() As String
        Get
            Return Me.groupIdField
        End Get
        Set
            Me.groupIdField = value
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
    ''' Setting SystemModstamp does not touch this, so a value assigned while the flag is left False
    ''' is dropped from the XML.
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
    ''' Stored as given; nothing here checks whether it names a user or a group, or relates it to
    ''' GroupId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserOrGroupId() As String
        Get
            Return Me.userOrGroupIdField
        End Get
        Set
            Me.userOrGroupIdField = value
        End Set
    End Property
End Class
