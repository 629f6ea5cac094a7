' Defines two XML-serializable data types in the urn:enterprise.soap.sforce.com namespace: a
' location holding optional latitude and longitude, and an address that extends it with street,
' city, state, postal and country text. Both keep values in private backing fields. Each property
' setter stores the value and then calls the shared RaisePropertyChanged helper, so any
' PropertyChanged subscriber gets the property name after each assignment. The XmlInclude on
' location lets XmlSerializer read or write an address wherever a location is declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(address)),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class location
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nullable, so a missing coordinate stays Nothing rather than turning into 0.0. With
        ''' IsNullable on the element, Nothing is written as an element marked xsi:nil rather than
        ''' left out.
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
                ' The event is raised after the field is assigned, so handlers that read latitude
                ' see the new value. It fires on every set, even when the value is unchanged.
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
                ' The name passed must match the property name exactly; otherwise bindings
                ' listening for "longitude" would not refresh.
                Me.RaisePropertyChanged("longitude")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets data-binding clients observe edits. Every setter in both classes fires this event
        ''' through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that the address setters can trigger the event. A VB event can be raised
        ''' only by the type that declares it, so derived classes must go through this helper.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing in VB when no handler is attached, so no null check is
            ' needed. The sender is the object whose property changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class address
        Inherits location
        
        ''' <summary>
        ''' Plain strings, where Nothing means absent and serializes as a nil element. Values are
        ''' stored exactly as given, with no trimming or validation.
        ''' </summary>
        Private cityField As String
        
        Private countryField As String
        
        ''' <summary>
        ''' Kept independently of countryField; setting one never updates the other.
        ''' </summary>
        Private countryCodeField As String
        
        Private postalCodeField As String
        
        Private stateField As String
        
        ''' <summary>
        ''' Likewise independent of stateField, so the two can disagree if callers set only one.
        ''' </summary>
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
                ' Street carries Order 6, the last of this class's elements. XmlSerializer
                ' requires that once any member of a class sets Order, every serialized member
                ' does, so any new property here needs its own unique Order value.
                Me.streetField = value
                Me.RaisePropertyChanged("street")
            End Set
        End Property
    End Class
    
End Namespace
