Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' IsWrapped means the body members are serialized inside a single describeAvailableQuickActions
''' element rather than directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeAvailableQuickActions", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeAvailableQuickActionsRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' The header is an XML array, and each entry is written as a packageVersions child element.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public LocaleOptions As LocaleOptions
    
    ''' <summary>
    ''' Because IsNullable is true, a Nothing value is still sent as an element marked xsi:nil
    ''' instead of being left out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public contextType As String
    
    ''' <summary>
    ''' The parameterless constructor lets the serialization stack create an instance before it
    ''' fills in the fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments are stored into the public fields as given, so a caller can build a complete
    ''' request in one step.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal LocaleOptions As LocaleOptions, ByVal contextType As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.LocaleOptions = LocaleOptions
        Me.contextType = contextType
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeAvailableQuickActionsResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeAvailableQuickActionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Because of XmlElementAttribute, the array is flattened, so each item appears as a repeated
    ''' result element directly inside the wrapper with no enclosing array element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As DescribeAvailableQuickActionResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeAvailableQuickActionResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' This is the per-template result type; it is serialized with XmlSerializer and reports changes
''' through INotifyPropertyChanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Class QuickActionTemplateResult
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These private fields back the public properties, and only the property setters raise change
    ''' notifications.
    ''' </summary>
    Private defaultValueFormulasField As sObject
    
    Private defaultValuesField As sObject
    
    Private errorsField() As [Error]
    
    Private successField As Boolean
    
    ''' <summary>
    ''' The Order values 0 through 3 fix the sequence of child elements, and the incoming XML must
    ''' follow that sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property defaultValueFormulas() As sObject
        Get
            Return Me.defaultValueFormulasField
        End Get
        Set
            Me.defaultValueFormulasField = value
            Me.RaisePropertyChanged("defaultValueFormulas")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property defaultValues() As sObject
        Get
            Return Me.defaultValuesField
        End Get
        Set
            Me.defaultValuesField = value
            Me.RaisePropertyChanged("defaultValues")
        End Set
    End Property
    
    ''' <summary>
    ''' Each error is written or read as a repeated errors element; IsNullable is not set here,
    ''' unlike on the two sObject properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors", Order:=2)>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
            Me.RaisePropertyChanged("errors")
        End Set
    End Property
    
    ''' <summary>
    ''' Because Boolean is a value type, success stays False after deserialization if the element is
    ''' absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            Me.RaisePropertyChanged("success")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The handler is copied into a local variable before the Nothing check, so a handler removed
    ''' between the check and the call cannot cause a null reference. PropertyChangedEvent is the
    ''' hidden backing field that VB creates for the event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' This request is wrapped in a retrieveQuickActionTemplates element, and its headers match those
''' of the describe request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="retrieveQuickActionTemplates", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class retrieveQuickActionTemplatesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public LocaleOptions As LocaleOptions
    
    ''' <summary>
    ''' Each name is sent as its own repeated quickActionNames element, and these come first in the
    ''' body because of Order 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("quickActionNames")>  _
    Public quickActionNames() As String
    
    ''' <summary>
    ''' contextId follows the names because of Order 1. If it is Nothing, it is sent as a nil
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public contextId As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal LocaleOptions As LocaleOptions, ByVal quickActionNames() As String, ByVal contextId As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.LocaleOptions = LocaleOptions
        Me.quickActionNames = quickActionNames
        Me.contextId = contextId
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="retrieveQuickActionTemplatesResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class retrieveQuickActionTemplatesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' The results are flattened into repeated result elements, each of which is deserialized as a
    ''' QuickActionTemplateResult.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As QuickActionTemplateResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As QuickActionTemplateResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class
