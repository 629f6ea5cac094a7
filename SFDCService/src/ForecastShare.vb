' Describes one forecast sharing entry as a serializable data object: who it applies to by
' user-or-group and role id, the access level, and whether submit is allowed. The accessors only
' store and return their backing fields. CanSubmit and LastModifiedDate are the only value-typed
' members, and each needs its Specified flag set to True to be written. The strings and the User
' reference go out as xsi:nil when Nothing.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ForecastShare
    Inherits sObject
    
    ''' <summary>
    ''' The access level is free text here, and no check limits it to a set of values, so an unknown
    ''' string is passed through as is.
    ''' </summary>
    Private accessLevelField As String
    
    ''' <summary>
    ''' Has three states: True, False, or Nothing for unknown. Nothing with the flag True is written
    ''' as an xsi:nil element.
    ''' </summary>
    Private canSubmitField As System.Nullable(Of Boolean)
    
    Private canSubmitFieldSpecified As Boolean
    
    ''' <summary>
    ''' The expanded User record sits next to lastModifiedByIdField, but the class does not tie the
    ''' two, so they can disagree if only one is set.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private rowCauseField As String
    
    Private userOrGroupIdField As String
    
    Private userRoleIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AccessLevel() As String
        Get
            Return Me.accessLevelField
        End Get
        Set
            Me.accessLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CanSubmit() As System.Nullable(Of Boolean)
        Get
            Return Me.canSubmitField
        End Get
        Set
            Me.canSubmitField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True alongside CanSubmit for the value to be sent. For example, CanSubmit =
    ''' False with this flag left False sends nothing, which is not the same as sending False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CanSubmitSpecified() As Boolean
        Get
            Return Me.canSubmitFieldSpecified
        End Get
        Set
            Me.canSubmitFieldSpecified = value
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
    Public Property RowCause() As String
        Get
            Return Me.rowCauseField
        End Get
        Set
            Me.rowCauseField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserOrGroupId() As String
        Get
            Return Me.userOrGroupIdField
        End Get
        Set
            Me.userOrGroupIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRoleId() As String
        Get
            Return Me.userRoleIdField
        End Get
        Set
            Me.userRoleIdField = value
        End Set
    End Property
End Class
