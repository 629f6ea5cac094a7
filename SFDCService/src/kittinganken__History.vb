' Maps a history entry for kittinganken__c records to and from SOAP XML with XmlSerializer. Each
' property stores one field, and the CreatedDate and IsDeleted values depend on their Specified
' flags to be written. The Parent property links the entry back to a kittinganken__c object.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class kittinganken__History
    Inherits sObject

    ''' <summary>
    ''' Unlike kittinganken__c, where CreatedBy is a User, here CreatedBy is of type Name.
    ''' </summary>
    Private createdByField As Name

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private fieldField As String

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' Typed as Object, so XmlSerializer picks the runtime type from the xsi:type on the element.
    ''' Callers should check the type before casting.
    ''' </summary>
    Private newValueField As Object

    Private oldValueField As Object

    ''' <summary>
    ''' The nested parent object and parentIdField are stored separately, and nothing in this class
    ''' keeps them in step.
    ''' </summary>
    Private parentField As kittinganken__c

    Private parentIdField As String

    <XmlElement(IsNullable:=true)> _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set(ByVal value As Name)
            Me.createdByField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(ByVal value As String)
            Me.createdByIdField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set(ByVal value As String)
            Me.fieldField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' OldValue, below, behaves the same way: both the value and its type come from whatever the
    ''' XML carried.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set(ByVal value As Object)
            Me.newValueField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set(ByVal value As Object)
            Me.oldValueField = value
        End Set
    End Property

    ''' <summary>
    ''' When set, the parent is serialized as a full kittinganken__c element, with its own nested
    ''' relations, under this entry.
    ''' </summary>
    <XmlElement(IsNullable:=true)> _
    Public Property Parent() As kittinganken__c
        Get
            Return Me.parentField
        End Get
        Set(ByVal value As kittinganken__c)
            Me.parentField = value
        End Set
    End Property

    <XmlElement(IsNullable:=true)> _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set(ByVal value As String)
            Me.parentIdField = value
        End Set
    End Property
End Class
