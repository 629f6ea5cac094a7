' Defines five small data classes whose values map to XML elements in the
' urn:enterprise.soap.sforce.com namespace for XmlSerializer. Four of them carry a single setting
' and one carries three boolean flags. In every class a property setter stores the value in its
' private backing field and then calls that class's own RaisePropertyChanged, which passes the
' property's name to any PropertyChanged subscribers. No state is shared between classes, and each
' instance owns its fields and its subscriber list.
Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace sForce
    
    ''' <summary>
    ''' AnonymousType keeps this type from getting its own named type in a generated schema.
    ''' Namespace puts its elements in the enterprise sforce namespace instead of the empty one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class DisableFeedTrackingHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reads False on a new instance. With no Specified companion or DefaultValue,
        ''' XmlSerializer still writes it as false.
        ''' </summary>
        Private disableFeedTrackingField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property disableFeedTracking() As Boolean
            Get
                Return Me.disableFeedTrackingField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' disableFeedTracking back already sees the new value.
                Me.disableFeedTrackingField = value
                ' This fires on every assignment, even when the value is unchanged. The string
                ' must match the property name exactly, or bound listeners will not refresh.
                Me.RaisePropertyChanged("disableFeedTracking")
            End Set
        End Property
        
        ''' <summary>
        ''' VB stores subscribers to this event in the hidden delegate field PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the check and the call cannot leave the call pointing at Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and invoking it would throw a
            ' NullReferenceException, so the call is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                ' Each subscriber gets this instance as sender and only the name, for example
                ' "disableFeedTracking". The new value must be read from the property.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class StreamingEnabledHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has the same shape as DisableFeedTrackingHeader: one boolean element at Order
        ''' 0, False until assigned.
        ''' </summary>
        Private streamingEnabledField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property streamingEnabled() As Boolean
            Get
                Return Me.streamingEnabledField
            End Get
            Set
                Me.streamingEnabledField = value
                ' This is raised after the store, so a listener reading streamingEnabled gets the
                ' value just assigned.
                Me.RaisePropertyChanged("streamingEnabled")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class AllOrNoneHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A single boolean element at Order 0. New instances hold False and serialize it.
        ''' </summary>
        Private allOrNoneField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property allOrNone() As Boolean
            Get
                Return Me.allOrNoneField
            End Get
            Set
                Me.allOrNoneField = value
                ' If the property is renamed, this string must be changed to match.
                Me.RaisePropertyChanged("allOrNone")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the assigning thread. An exception in a handler
                ' leaves the setter after allOrNoneField has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class DebuggingHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the default value of DebugLevel until debugLevel is assigned.
        ''' </summary>
        Private debugLevelField As DebugLevel
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property debugLevel() As DebugLevel
            Get
                Return Me.debugLevelField
            End Get
            Set
                Me.debugLevelField = value
                ' This is raised after the field is updated, on every assignment, including
                ' repeats of the current level.
                Me.RaisePropertyChanged("debugLevel")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class EmailHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The serializer reads and writes these flags in Order 0, 1, 2: triggerAutoResponseEmail,
        ''' then triggerOtherEmail, then triggerUserEmail. Once any member has an Order, every
        ''' serialized member needs one. Each flag is independent and False by default.
        ''' </summary>
        Private triggerAutoResponseEmailField As Boolean
        
        Private triggerOtherEmailField As Boolean
        
        Private triggerUserEmailField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property triggerAutoResponseEmail() As Boolean
            Get
                Return Me.triggerAutoResponseEmailField
            End Get
            Set
                Me.triggerAutoResponseEmailField = value
                Me.RaisePropertyChanged("triggerAutoResponseEmail")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property triggerOtherEmail() As Boolean
            Get
                Return Me.triggerOtherEmailField
            End Get
            Set
                Me.triggerOtherEmailField = value
                ' Each setter raises its own name, so a subscriber can tell from PropertyName
                ' alone which of the three flags changed.
                Me.RaisePropertyChanged("triggerOtherEmail")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property triggerUserEmail() As Boolean
            Get
                Return Me.triggerUserEmailField
            End Get
            Set
                Me.triggerUserEmailField = value
                ' Assigning all three flags in turn raises three separate notifications, in the
                ' order the assignments run.
                Me.RaisePropertyChanged("triggerUserEmail")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this EmailHeader instance. The event arguments carry only the
                ' name, not the old or new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
