' Holds one query response in the urn:enterprise.soap.sforce.com namespace and maps it to and from
' XML with XmlSerializer. The Order values on the four properties fix their element order: done,
' queryLocator, records, then size. Each setter first stores its value in the private backing
' field and then raises PropertyChanged with the property's name, so bound listeners see every
' assignment.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class QueryResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private doneField As Boolean
    
    Private queryLocatorField As String
    
    ''' <summary>
    ''' Each array item is written as its own "records" element with no wrapping element, because
    ''' the property uses XmlElement rather than XmlArray.
    ''' </summary>
    Private recordsField() As sObject
    
    Private sizeField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property done() As Boolean
        Get
            Return Me.doneField
        End Get
        Set
            Me.doneField = value
            ' The field is assigned before the event is raised, so handlers that read the property
            ' get the new value; the event fires even when the value is unchanged.
            Me.RaisePropertyChanged("done")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property queryLocator() As String
        Get
            Return Me.queryLocatorField
        End Get
        Set
            Me.queryLocatorField = value
            Me.RaisePropertyChanged("queryLocator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("records", IsNullable:=true, Order:=2)>  _
    Public Property records() As sObject()
        Get
            Return Me.recordsField
        End Get
        Set
            Me.recordsField = value
            Me.RaisePropertyChanged("records")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property size() As Integer
        Get
            Return Me.sizeField
        End Get
        Set
            Me.sizeField = value
            Me.RaisePropertyChanged("size")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden field Visual Basic creates for the event. Copying it
        ' to a local means a handler removed between the Nothing check and the call cannot cause a
        ' call through Nothing.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
