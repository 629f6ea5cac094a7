' Defines two SOAP data types for the urn:enterprise.soap.sforce.com namespace, which
' XmlSerializer maps to and from XML: a location holding optional coordinates, and an address that
' extends it with text fields. Every property setter first stores the value in its private field,
' then calls the base class's protected RaisePropertyChanged, so bound listeners are notified
' through the one event that location declares. The XmlInclude on location lets a member typed as
' location carry an address instance, which is written with an xsi:type marker.
Option Strict On
Option Explicit On

Imports System


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class address
    Inherits location
    
    ''' <summary>
    ''' Backing fields hold the strings exactly as assigned or deserialized; nothing here trims,
    ''' validates or cross-checks them.
    ''' </summary>
    Private cityField As String
    
    Private countryField As String
    
    Private countryCodeField As String
    
    Private postalCodeField As String
    
    Private stateField As String
    
    Private stateCodeField As String
    
    Private streetField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property city() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
            ' The string passed must match the property name exactly, because listeners use it to
            ' decide which value to re-read; renaming the property without changing this string
            ' would leave bindings stale.
            Me.RaisePropertyChanged("city")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
            Me.RaisePropertyChanged("country")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property countryCode() As String
        Get
            Return Me.countryCodeField
        End Get
        Set
            Me.countryCodeField = value
            Me.RaisePropertyChanged("countryCode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property postalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set
            Me.postalCodeField = value
            Me.RaisePropertyChanged("postalCode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property state() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
            ' Setting state does not touch stateCode, and the reverse is also true; the two values
            ' can disagree unless the caller keeps them in step.
            Me.RaisePropertyChanged("state")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property stateCode() As String
        Get
            Return Me.stateCodeField
        End Get
        Set
            Me.stateCodeField = value
            Me.RaisePropertyChanged("stateCode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property street() As String
        Get
            Return Me.streetField
        End Get
        Set
            Me.streetField = value
            ' Because IsNullable is true, a Nothing value is written as an empty element marked
            ' xsi:nil rather than left out, and each assignment raises the event even when the
            ' value is unchanged.
            Me.RaisePropertyChanged("street")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(address))>  _
Partial Public Class location
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nullable so that an unknown coordinate (Nothing) stays distinct from a real 0.0, which is a
    ''' valid position on the equator or the prime meridian.
    ''' </summary>
    Private latitudeField As System.Nullable(Of Double)
    
    Private longitudeField As System.Nullable(Of Double)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property latitude() As System.Nullable(Of Double)
        Get
            Return Me.latitudeField
        End Get
        Set
            Me.latitudeField = value
            Me.RaisePropertyChanged("latitude")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property longitude() As System.Nullable(Of Double)
        Get
            Return Me.longitudeField
        End Get
        Set
            Me.longitudeField = value
            Me.RaisePropertyChanged("longitude")
        End Set
    End Property
    
    ''' <summary>
    ''' Shared by location and address, so one subscription on an address receives changes to both
    ''' its coordinates and its text fields.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is Me, so for an address instance handlers receive the address itself; with
        ' no subscribers, RaiseEvent does nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
