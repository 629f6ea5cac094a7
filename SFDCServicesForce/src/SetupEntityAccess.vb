' Holds one record of the enterprise SOAP type in the sforce.com namespace, tying a PermissionSet
' parent to a setup entity by id and type, for XmlSerializer to read and write. Each setter stores
' its value, then calls the inherited RaisePropertyChanged with the property's name. The record's
' own fields come after those of the base sObject.
Option Strict On
Option Explicit On



<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetupEntityAccess
    Inherits sObject
    
    ''' <summary>
    ''' The Parent object and the ParentId string are stored apart, so setting one never changes the
    ''' other.
    ''' </summary>
    Private parentField As PermissionSet
    
    Private parentIdField As String
    
    Private setupEntityIdField As String
    
    Private setupEntityTypeField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order values 0 to 4 fix the sequence of these elements, and IsNullable writes a Nothing
    ''' value as an xsi:nil element instead of leaving it out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Parent() As PermissionSet
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property SetupEntityId() As String
        Get
            Return Me.setupEntityIdField
        End Get
        Set
            Me.setupEntityIdField = value
            Me.RaisePropertyChanged("SetupEntityId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property SetupEntityType() As String
        Get
            Return Me.setupEntityTypeField
        End Get
        Set
            Me.setupEntityTypeField = value
            Me.RaisePropertyChanged("SetupEntityType")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes SystemModstamp only while SystemModstampSpecified is True, by its
    ''' naming rule for Specified members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    ''' XmlIgnore keeps this flag out of the XML. On reading, the serializer sets it True when a
    ''' SystemModstamp element is present.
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
