' Describes one sharing grant on an Account: the user or group receiving access, access-level
' strings for the account and its related cases, contacts and opportunities, and the cause of the
' row. Each property only stores and returns its field for XmlSerializer, with Nothing written as
' a nil element. IsDeleted and LastModifiedDate are the only value-typed members, so they are the
' only ones with Specified flags.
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
Partial Public Class AccountShare
    Inherits sObject
    
    ''' <summary>
    ''' Expanded Account object, independent of accountIdField.
    ''' </summary>
    Private accountField As Account
    
    ''' <summary>
    ''' Access levels are plain strings; the four level fields are independent, so no rule here
    ''' keeps caseAccessLevelField or any other level in line with accountAccessLevelField.
    ''' </summary>
    Private accountAccessLevelField As String
    
    Private accountIdField As String
    
    Private caseAccessLevelField As String
    
    Private contactAccessLevelField As String
    
    ''' <summary>
    ''' Nullable Boolean that is sent only when isDeletedFieldSpecified is True.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed User; it is not tied to lastModifiedByIdField.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private opportunityAccessLevelField As String
    
    ''' <summary>
    ''' Stored as any string; no set of allowed causes is enforced.
    ''' </summary>
    Private rowCauseField As String
    
    ''' <summary>
    ''' One string that may hold either a user or a group identifier; this class has no companion
    ''' object property for it.
    ''' </summary>
    Private userOrGroupIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Account() As Account
        Get
            Return Me.accountField
        End Get
        Set
            Me.accountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter accepts any string, including Nothing, which goes out as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AccountAccessLevel() As String
        Get
            Return Me.accountAccessLevelField
        End Get
        Set
            Me.accountAccessLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AccountId() As String
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CaseAccessLevel() As String
        Get
            Return Me.caseAccessLevelField
        End Get
        Set
            Me.caseAccessLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContactAccessLevel() As String
        Get
            Return Me.contactAccessLevelField
        End Get
        Set
            Me.contactAccessLevelField = value
        End Set
    End Property
    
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
    ''' Defaults to False, so IsDeleted is omitted from outgoing XML until this is set.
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
    
    ''' <summary>
    ''' Written only when LastModifiedDateSpecified is True; assigning a date alone does not send
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer sets this to True when LastModifiedDate is read from input, which is how a
    ''' caller tells a missing date from a nil one.
    ''' </summary>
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
    Public Property OpportunityAccessLevel() As String
        Get
            Return Me.opportunityAccessLevelField
        End Get
        Set
            Me.opportunityAccessLevelField = value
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
    
    ''' <summary>
    ''' Stored without any check that the identifier names a user or a group.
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
