' Holds one user's access flags for one record as an sObject that XmlSerializer reads and writes.
' Five nullable Boolean flags each pair with a Boolean "Specified" switch. XmlSerializer checks
' the switch to decide whether to write that element, and sets it when it reads one. The three
' string members have no such switch. Every setter stores the value and then raises a change
' notification carrying the property's name. The Order values fix the element sequence from 0
' through 7.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' XmlTypeAttribute places this type's elements in the urn:sobject.enterprise.soap.sforce.com
''' namespace, so incoming elements bind only when they carry that namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class UserRecordAccess
    Inherits sObject
    
    ''' <summary>
    ''' When the switch is True and this is Nothing, the element is written with xsi:nil because it
    ''' is declared nullable. When the switch is False, the element is left out whatever this holds.
    ''' </summary>
    Private hasAllAccessField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Defaults to False, so HasAllAccess is not written until a caller or the deserializer sets
    ''' this to True.
    ''' </summary>
    Private hasAllAccessFieldSpecified As Boolean
    
    Private hasDeleteAccessField As System.Nullable(Of Boolean)
    
    Private hasDeleteAccessFieldSpecified As Boolean
    
    Private hasEditAccessField As System.Nullable(Of Boolean)
    
    Private hasEditAccessFieldSpecified As Boolean
    
    Private hasReadAccessField As System.Nullable(Of Boolean)
    
    Private hasReadAccessFieldSpecified As Boolean
    
    Private hasTransferAccessField As System.Nullable(Of Boolean)
    
    Private hasTransferAccessFieldSpecified As Boolean
    
    ''' <summary>
    ''' No switch guards this, so a Nothing value is still written, as a nil element.
    ''' </summary>
    Private maxAccessLevelField As String
    
    Private recordIdField As String
    
    Private userIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property HasAllAccess() As System.Nullable(Of Boolean)
        Get
            Return Me.hasAllAccessField
        End Get
        Set
            ' Assigning the flag leaves HasAllAccessSpecified unchanged, so a caller that wants
            ' the flag sent must set both.
            Me.hasAllAccessField = value
            ' Raised on every assignment, even when the new value equals the old one.
            Me.RaisePropertyChanged("HasAllAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasAllAccessSpecified() As Boolean
        Get
            Return Me.hasAllAccessFieldSpecified
        End Get
        Set
            ' XmlSerializer sets this to True when it reads a HasAllAccess element, so after
            ' deserializing it tells whether the element was present.
            Me.hasAllAccessFieldSpecified = value
            Me.RaisePropertyChanged("HasAllAccessSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property HasDeleteAccess() As System.Nullable(Of Boolean)
        Get
            Return Me.hasDeleteAccessField
        End Get
        Set
            ' As with HasAllAccess, the value and its switch are independent, so a True or False
            ' here goes out only when HasDeleteAccessSpecified is True.
            Me.hasDeleteAccessField = value
            Me.RaisePropertyChanged("HasDeleteAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasDeleteAccessSpecified() As Boolean
        Get
            Return Me.hasDeleteAccessFieldSpecified
        End Get
        Set
            Me.hasDeleteAccessFieldSpecified = value
            Me.RaisePropertyChanged("HasDeleteAccessSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property HasEditAccess() As System.Nullable(Of Boolean)
        Get
            Return Me.hasEditAccessField
        End Get
        Set
            Me.hasEditAccessField = value
            Me.RaisePropertyChanged("HasEditAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasEditAccessSpecified() As Boolean
        Get
            Return Me.hasEditAccessFieldSpecified
        End Get
        Set
            Me.hasEditAccessFieldSpecified = value
            Me.RaisePropertyChanged("HasEditAccessSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property HasReadAccess() As System.Nullable(Of Boolean)
        Get
            Return Me.hasReadAccessField
        End Get
        Set
            Me.hasReadAccessField = value
            Me.RaisePropertyChanged("HasReadAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasReadAccessSpecified() As Boolean
        Get
            Return Me.hasReadAccessFieldSpecified
        End Get
        Set
            Me.hasReadAccessFieldSpecified = value
            Me.RaisePropertyChanged("HasReadAccessSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property HasTransferAccess() As System.Nullable(Of Boolean)
        Get
            Return Me.hasTransferAccessField
        End Get
        Set
            Me.hasTransferAccessField = value
            Me.RaisePropertyChanged("HasTransferAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasTransferAccessSpecified() As Boolean
        Get
            Return Me.hasTransferAccessFieldSpecified
        End Get
        Set
            Me.hasTransferAccessFieldSpecified = value
            Me.RaisePropertyChanged("HasTransferAccessSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property MaxAccessLevel() As String
        Get
            ' Stored as plain text, with no check limiting it to particular access level names.
            Return Me.maxAccessLevelField
        End Get
        Set
            Me.maxAccessLevelField = value
            Me.RaisePropertyChanged("MaxAccessLevel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property RecordId() As String
        Get
            Return Me.recordIdField
        End Get
        Set
            ' Stored as given, with no format or length check on the identifier.
            Me.recordIdField = value
            Me.RaisePropertyChanged("RecordId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            ' This is the last element in the sequence, and it follows the same store-then-notify
            ' order, so listeners read the new value when notified.
            Me.userIdField = value
            Me.RaisePropertyChanged("UserId")
        End Set
    End Property
End Class
