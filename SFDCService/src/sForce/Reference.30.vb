' Defines the message contracts and XML data types for the create and update calls of a SOAP
' service in the urn:enterprise.soap.sforce.com namespace. Each request class holds optional
' header objects plus an sObjects array. WCF sends each header field as its own SOAP header and
' wraps the array in a body element named after the operation. Each response class returns a
' DebuggingInfo header, a LimitInfo header array and a result array of SaveResult. The data
' classes store values in private backing fields, and every property setter raises PropertyChanged
' with the property's name after it stores the value.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace sForce
    
    ''' <summary>
    ''' Because IsWrapped is true, WCF puts the body members inside one "update" element in the
    ''' enterprise namespace. EditorBrowsable Advanced hides the class from default IntelliSense
    ''' lists. DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="update", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class updateRequest
        
        ''' <summary>
        ''' Each header field becomes a separate SOAP header element in the enterprise namespace,
        ''' independent of the body. The session header is the only one whose name suggests it
        ''' carries the caller's session.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public AssignmentRuleHeader As AssignmentRuleHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public MruHeader As MruHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public StreamingEnabledHeader As StreamingEnabledHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public AllOrNoneHeader As AllOrNoneHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public DebuggingHeader As DebuggingHeader
        
        ''' <summary>
        ''' PackageVersionHeader is the only array among the request headers. XmlArrayItem writes
        ''' each entry as a "packageVersions" element inside the header element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
        Public PackageVersionHeader() As PackageVersion
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public EmailHeader As EmailHeader
        
        ''' <summary>
        ''' OwnerChangeOptions is the one header that updateRequest has and createRequest lacks. It
        ''' is the only difference between the two requests' header sets.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public OwnerChangeOptions As OwnerChangeOptions
        
        ''' <summary>
        ''' XmlElement on the array writes each sObject as a sibling "sObjects" element directly
        ''' inside the wrapper, with no enclosing array element. Order 0 makes it the first and only
        ''' body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("sObjects")>  _
        Public sObjects() As sObject
        
        ''' <summary>
        ''' Every field starts as Nothing. The caller sets only the headers and body it needs before
        ''' sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the field order, so positional calls must keep that order. The
        ''' arrays are stored by reference, not copied, so later changes to the caller's array reach
        ''' this request.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, _
                    ByVal AssignmentRuleHeader As AssignmentRuleHeader, _
                    ByVal MruHeader As MruHeader, _
                    ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, _
                    ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, _
                    ByVal StreamingEnabledHeader As StreamingEnabledHeader, _
                    ByVal AllOrNoneHeader As AllOrNoneHeader, _
                    ByVal DebuggingHeader As DebuggingHeader, _
                    ByVal PackageVersionHeader() As PackageVersion, _
                    ByVal EmailHeader As EmailHeader, _
                    ByVal OwnerChangeOptions As OwnerChangeOptions, _
                    ByVal sObjects() As sObject)
            ' Each parameter has the same name as its field, so the Me. qualifier is what makes
            ' these lines assign to the field rather than to the parameter itself.
            MyBase.New
            Me.SessionHeader = SessionHeader
            Me.AssignmentRuleHeader = AssignmentRuleHeader
            Me.MruHeader = MruHeader
            Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            Me.StreamingEnabledHeader = StreamingEnabledHeader
            Me.AllOrNoneHeader = AllOrNoneHeader
            Me.DebuggingHeader = DebuggingHeader
            Me.PackageVersionHeader = PackageVersionHeader
            Me.EmailHeader = EmailHeader
            Me.OwnerChangeOptions = OwnerChangeOptions
            Me.sObjects = sObjects
        End Sub
    End Class
    
    ''' <summary>
    ''' The response mirrors the request wrapping: the body is read from an "updateResponse" element
    ''' in the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class updateResponse
        
        ''' <summary>
        ''' DebuggingInfo comes back as a SOAP header, separate from the per-object results in the
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public DebuggingInfo As DebuggingInfo
        
        ''' <summary>
        ''' Each "limitInfo" element inside this header becomes one LimitInfo entry in the array.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        ''' <summary>
        ''' Each repeated "result" element in the body becomes one SaveResult. With no such
        ''' elements, the array may stay Nothing rather than becoming empty, so callers should check
        ''' it before indexing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("result")>  _
        Public result() As SaveResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DebuggingInfo As DebuggingInfo, _
                    ByVal LimitInfoHeader() As LimitInfo, _
                    ByVal result() As SaveResult)
            MyBase.New
            Me.DebuggingInfo = DebuggingInfo
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    ''' <summary>
    ''' The create request has the same layout as updateRequest minus OwnerChangeOptions. Only the
    ''' wrapper name "create" tells the service which operation to run.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="create", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class createRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public AssignmentRuleHeader As AssignmentRuleHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public MruHeader As MruHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public StreamingEnabledHeader As StreamingEnabledHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public AllOrNoneHeader As AllOrNoneHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public DebuggingHeader As DebuggingHeader
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
        Public PackageVersionHeader() As PackageVersion
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public EmailHeader As EmailHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("sObjects")>  _
        Public sObjects() As sObject
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches updateRequest's constructor up to EmailHeader. Then sObjects
        ''' follows directly, because this class has no OwnerChangeOptions.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, _
                    ByVal AssignmentRuleHeader As AssignmentRuleHeader, _
                    ByVal MruHeader As MruHeader, _
                    ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, _
                    ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, _
                    ByVal StreamingEnabledHeader As StreamingEnabledHeader, _
                    ByVal AllOrNoneHeader As AllOrNoneHeader, _
                    ByVal DebuggingHeader As DebuggingHeader, _
                    ByVal PackageVersionHeader() As PackageVersion, _
                    ByVal EmailHeader As EmailHeader, _
                    ByVal sObjects() As sObject)
            MyBase.New
            Me.SessionHeader = SessionHeader
            Me.AssignmentRuleHeader = AssignmentRuleHeader
            Me.MruHeader = MruHeader
            Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            Me.StreamingEnabledHeader = StreamingEnabledHeader
            Me.AllOrNoneHeader = AllOrNoneHeader
            Me.DebuggingHeader = DebuggingHeader
            Me.PackageVersionHeader = PackageVersionHeader
            Me.EmailHeader = EmailHeader
            Me.sObjects = sObjects
        End Sub
    End Class
    
    ''' <summary>
    ''' createResponse has the same shape as updateResponse. Both return SaveResult, so code that
    ''' reads results can handle either response the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class createResponse
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public DebuggingInfo As DebuggingInfo
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("result")>  _
        Public result() As SaveResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DebuggingInfo As DebuggingInfo, _
                    ByVal LimitInfoHeader() As LimitInfo, _
                    ByVal result() As SaveResult)
            MyBase.New
            Me.DebuggingInfo = DebuggingInfo
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    ''' <summary>
    ''' SaveResult is an XML type in the enterprise namespace and can be serialized.
    ''' INotifyPropertyChanged lets data-bound UI see changes made through its setters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public Class SaveResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These backing fields hold the values. Only the properties raise change notifications, so
        ''' writing a field directly skips the event.
        ''' </summary>
        Private errorsField() As [Error]
        
        Private idField As String
        
        Private successField As Boolean
        
        ''' <summary>
        ''' The Order values fix the element sequence as errors, id, success. XmlSerializer requires
        ''' every serialized member to have an Order once any member does, so a new member needs one
        ''' too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)>  _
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
        ''' IsNullable true writes an id of Nothing as an element with xsi:nil="true" instead of
        ''' leaving the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        ''' <summary>
        ''' As a Boolean, success reads False both when the element says false and when nothing has
        ''' been assigned yet.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        ''' The event fires on every set, even when the new value equals the old one. VB's
        ''' RaiseEvent does nothing when there are no handlers, so an unsubscribed object raises no
        ''' error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' UpsertResult has SaveResult's members with "created" added first. That shifts errors, id and
    ''' success to Order 1, 2 and 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public Class UpsertResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has its own fields and event and does not inherit from SaveResult, so changes
        ''' to one class do not carry over to the other.
        ''' </summary>
        Private createdField As Boolean
        
        Private errorsField() As [Error]
        
        Private idField As String
        
        Private successField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property created() As Boolean
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
                Me.RaisePropertyChanged("created")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("errors", Order:=1)>  _
        Public Property errors() As [Error]()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
                Me.RaisePropertyChanged("errors")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Error is a Visual Basic keyword, so the class name must stay in brackets wherever it is
    ''' declared or used as a type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public Class [Error]
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each Error holds a message, a StatusCode, and the names of the fields involved.
        ''' </summary>
        Private fieldsField() As String
        
        Private messageField As String
        
        Private statusCodeField As StatusCode
        
        ''' <summary>
        ''' Each entry is written as its own "fields" element. Because IsNullable is true, an entry
        ''' of Nothing is sent as a nil element and is not dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("fields", IsNullable:=true, Order:=0)>  _
        Public Property fields() As String()
            Get
                Return Me.fieldsField
            End Get
            Set
                Me.fieldsField = value
                Me.RaisePropertyChanged("fields")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("message")
            End Set
        End Property
        
        ''' <summary>
        ''' statusCode uses the StatusCode type, so the XML text must match one of its members for
        ''' deserialization to succeed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property statusCode() As StatusCode
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType true means the schema declares this type inline within its element and not as
    ''' a named type. The element is used only as the update-only header above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public Class OwnerChangeOptions
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both options are plain Booleans. An OwnerChangeOptions object that is created but never
        ''' set sends false for both.
        ''' </summary>
        Private transferAttachmentsField As Boolean
        
        Private transferOpenActivitiesField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property transferAttachments() As Boolean
            Get
                Return Me.transferAttachmentsField
            End Get
            Set
                Me.transferAttachmentsField = value
                Me.RaisePropertyChanged("transferAttachments")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property transferOpenActivities() As Boolean
            Get
                Return Me.transferOpenActivitiesField
            End Get
            Set
                Me.transferOpenActivitiesField = value
                Me.RaisePropertyChanged("transferOpenActivities")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AggregateResult is an sObject in the sobject namespace, not the enterprise one, so it can
    ''' appear wherever an sObject is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AggregateResult
        Inherits sObject
        
        ''' <summary>
        ''' This raw element array is the class's only field of its own. Everything else comes from
        ''' sObject.
        ''' </summary>
        Private anyField() As System.Xml.XmlElement
        
        ''' <summary>
        ''' XmlAnyElement collects every child element in the sobject namespace that no other member
        ''' maps. Each comes back as a raw XmlElement, and the caller reads values by element name.
        ''' The setter uses the RaisePropertyChanged inherited from sObject, since this class
        ''' declares no event of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyElementAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com", Order:=0)>  _
        Public Property Any() As System.Xml.XmlElement()
            Get
                Return Me.anyField
            End Get
            Set
                Me.anyField = value
                Me.RaisePropertyChanged("Any")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' DebuggingInfo is an anonymous schema type, like OwnerChangeOptions. It is the header both
    ''' responses use to return debug output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public Class DebuggingInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The debug log arrives as a single string. It stays Nothing unless the response header
        ''' carries one.
        ''' </summary>
        Private debugLogField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property debugLog() As String
            Get
                Return Me.debugLogField
            End Get
            Set
                Me.debugLogField = value
                Me.RaisePropertyChanged("debugLog")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
