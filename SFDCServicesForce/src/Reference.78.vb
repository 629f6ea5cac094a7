
''' <summary>
''' Defines the SOAP message shapes and XML data types for six operations in the
''' urn:enterprise.soap.sforce.com namespace: search, getServerTimestamp, setPassword,
''' resetPassword, getUserInfo and sendEmailMessage. Each operation has a request class and a
''' response class marked as wrapped message contracts. WCF writes the session, package and email
''' fields as SOAP headers and wraps the Order-numbered body fields in one element named after the
''' operation. Every response brings a LimitInfoHeader array back in the header and its result in
''' the body. The result and email classes are XmlSerializer types whose setters store the value and
''' then raise PropertyChanged, and Email is the base that SingleEmailMessage extends with
''' addressing, body and attachment fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="search", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class searchRequest
    
    ''' <summary>
    ''' Written as its own SOAP header element, outside the search wrapper. Only the three-argument
    ''' constructor or a direct assignment sets it; the parameterless constructor leaves it Nothing.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' One header element whose children are packageVersions elements, one per array entry, under
    ''' XmlSerializer rules. Because IsNullable is false, an entry that is Nothing is skipped rather
    ''' than written as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' The only body member, so Order 0 places it first and alone inside the wrapper. For example,
    ''' searchString = "abc" is sent as
    ''' &lt;search&gt;&lt;searchString&gt;abc&lt;/searchString&gt;&lt;/search&gt; in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public searchString As String
    
    ''' <summary>
    ''' The serializers need a parameterless constructor so they can create an empty instance before
    ''' filling its members from an incoming message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the arguments directly without copying. PackageVersionHeader therefore refers to the
    ''' caller's own array, and any change made to that array before the call is sent appears in the
    ''' message.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal searchString As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.searchString = searchString
    End Sub
End Class

''' <summary>
''' The reply to search: limit data comes back in the header and the search outcome in the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="searchResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class searchResponse
    
    ''' <summary>
    ''' Filled from the response's SOAP header, where each limitInfo child element becomes one array
    ''' entry.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Deserialized from the single result element inside the searchResponse wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As SearchResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Follows the header-then-body split: the first argument belongs to the SOAP header and the
    ''' second to the wrapped body.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As SearchResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Holds the server's time as returned by getServerTimestamp and reports changes to it through
''' PropertyChanged.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetServerTimestampResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for timestamp. As a Date value it is never Nothing, so an instance that was
    ''' never assigned still serializes a timestamp element holding Date's default value.
    ''' </summary>
    Private timestampField As Date
    
    ''' <summary>
    ''' Order 0 fixes the element's position in the XmlSerializer output; there is no Specified
    ''' companion member, so the element is always written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property timestamp() As Date
        Get
            Return Me.timestampField
        End Get
        Set
            ' The field is updated before the event fires, so a handler that reads timestamp sees
            ' the new value. The event fires even when the new value equals the old one.
            Me.timestampField = value
            Me.RaisePropertyChanged("timestamp")
        End Set
    End Property
    
    ''' <summary>
    ''' Lets bound UI or other listeners react each time a setter runs.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter calls this. VB's RaiseEvent does nothing when no handler is attached, so no
    ''' null check is needed. The name passed must match the property name exactly for bindings to
    ''' refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request for getServerTimestamp, which carries nothing but the session header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getServerTimestamp", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class getServerTimestampRequest
    
    ''' <summary>
    ''' This is the only member and it is a header, so the getServerTimestamp wrapper in the body is
    ''' sent with no children.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The single argument is the whole request: it becomes the SOAP header.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader)
        MyBase.New
        Me.SessionHeader = SessionHeader
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getServerTimestampResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class getServerTimestampResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Holds the GetServerTimestampResult read from inside the getServerTimestampResponse wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As GetServerTimestampResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both arguments as given, with no copy of the LimitInfo array.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As GetServerTimestampResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Has no data properties, so a setPassword result element maps to an object with no state. No code
''' in this class raises its PropertyChanged event.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SetPasswordResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request for setPassword: the session travels in the header, and userId and password travel in
''' the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="setPassword", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class setPasswordRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' Order 0 and 1 place userId before password inside the setPassword wrapper. Swapping the
    ''' Order values would reverse the element order on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public userId As String
    
    ''' <summary>
    ''' The password is a plain String field and goes into the message body exactly as assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=1)>  _
    Public password As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments map one to one: the session goes to the header, and userId and password go to the
    ''' body in Order sequence.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal userId As String, ByVal password As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.userId = userId
        Me.password = password
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="setPasswordResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class setPasswordResponse
    
    ''' <summary>
    ''' The same limit header as the other responses, with one LimitInfo per limitInfo child
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As SetPasswordResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the limit array and the stateless SetPasswordResult as given.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As SetPasswordResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Result of resetPassword. It carries a single password string in its body element.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class ResetPasswordResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the password text as deserialized; the setter below stores a new value and then raises
    ''' PropertyChanged with "password".
    ''' </summary>
    Private passwordField As String
    
    ''' <summary>
    ''' Order 0 with no IsNullable, so a Nothing password produces no element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
            Me.RaisePropertyChanged("password")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request for resetPassword. It sends two independent headers and the user id in the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="resetPassword", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class resetPasswordRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' A second header next to SessionHeader; each is written as its own SOAP header element in the
    ''' operation namespace.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public EmailHeader As EmailHeader
    
    ''' <summary>
    ''' userId is the sole body member inside the resetPassword wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public userId As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes both headers and the body value in the order they are declared.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal EmailHeader As EmailHeader, ByVal userId As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.EmailHeader = EmailHeader
        Me.userId = userId
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="resetPasswordResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class resetPasswordResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As ResetPasswordResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both arguments without copying them.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As ResetPasswordResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Request for getUserInfo: like getServerTimestamp, only a header is sent, so the body wrapper has
''' no children.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getUserInfo", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class getUserInfoRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SessionHeader As SessionHeader)
        MyBase.New
        Me.SessionHeader = SessionHeader
    End Sub
End Class

''' <summary>
''' The reply to getUserInfo, with limit data in the header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getUserInfoResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class getUserInfoResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' GetUserInfoResult is read from the result element inside getUserInfoResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As GetUserInfoResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As GetUserInfoResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Pairs a Boolean success with an array of SendEmailError entries. sendEmailMessageResponse holds
''' one of these for each result element it receives.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SendEmailResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' XmlElement("errors") writes the array as repeated sibling errors elements with no wrapper
    ''' element. Two errors produce two &lt;errors&gt; elements, and a Nothing array writes none.
    ''' </summary>
    Private errorsField() As SendEmailError
    
    ''' <summary>
    ''' A plain Boolean, so it defaults to False and is always serialized, even when it was never
    ''' set.
    ''' </summary>
    Private successField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)>  _
    Public Property errors() As SendEmailError()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
            Me.RaisePropertyChanged("errors")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
''' Describes one problem reported inside a SendEmailResult. Its four elements are written in Order
''' 0 to 3: fields, message, statusCode, targetObjectId.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SendEmailError
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for the fields array. Because that property sets IsNullable true, an entry
    ''' that is Nothing is written as an element marked xsi:nil instead of being dropped.
    ''' </summary>
    Private fieldsField() As String
    
    Private messageField As String
    
    Private statusCodeField As StatusCode
    
    Private targetObjectIdField As String
    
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
    
    ''' <summary>
    ''' message has no IsNullable, so a Nothing message is omitted rather than written as nil.
    ''' </summary>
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
    
    ''' <summary>
    ''' With IsNullable true, a Nothing targetObjectId is still written, as an empty element with
    ''' xsi:nil="true", so the element is always present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property targetObjectId() As String
        Get
            Return Me.targetObjectIdField
        End Get
        Set
            Me.targetObjectIdField = value
            Me.RaisePropertyChanged("targetObjectId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request for sendEmailMessage: the session goes in the header and a list of ids goes in the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="sendEmailMessage", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class sendEmailMessageRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' XmlElement("ids") flattens the array into repeated ids elements directly inside the wrapper.
    ''' For ids = {"a","b"} the body becomes
    ''' &lt;sendEmailMessage&gt;&lt;ids&gt;a&lt;/ids&gt;&lt;ids&gt;b&lt;/ids&gt;&lt;/sendEmailMessage&gt;.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ids")>  _
    Public ids() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The ids array is stored by reference, so changes to it before sending show up in the
    ''' request.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal ids() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.ids = ids
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="sendEmailMessageResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class sendEmailMessageResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Each SendEmailResult arrives as its own result element, so the array length equals the
    ''' number of result elements in the response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As SendEmailResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As SendEmailResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Base email type. XmlInclude registers MassEmailMessage and SingleEmailMessage so the
''' XmlSerializer can write or read either one where an Email is expected, marking the element with
''' xsi:type.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MassEmailMessage)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SingleEmailMessage))>  _
Public Class Email
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nullable(Of Boolean) allows three states: True, False or Nothing. The same pattern applies
    ''' to saveAsActivity and useSignature, and with IsNullable true, Nothing is sent as an xsi:nil
    ''' element rather than omitted.
    ''' </summary>
    Private bccSenderField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' A nullable EmailPriority, so "no priority" is distinct from any EmailPriority value and
    ''' serializes as a nil element.
    ''' </summary>
    Private emailPriorityField As System.Nullable(Of EmailPriority)
    
    Private replyToField As String
    
    Private saveAsActivityField As System.Nullable(Of Boolean)
    
    Private senderDisplayNameField As String
    
    Private subjectField As String
    
    Private useSignatureField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Order 0 to 6 fix these seven elements in declaration order. When a derived class such as
    ''' SingleEmailMessage is serialized, they come before that class's own elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property bccSender() As System.Nullable(Of Boolean)
        Get
            Return Me.bccSenderField
        End Get
        Set
            Me.bccSenderField = value
            Me.RaisePropertyChanged("bccSender")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property emailPriority() As System.Nullable(Of EmailPriority)
        Get
            Return Me.emailPriorityField
        End Get
        Set
            Me.emailPriorityField = value
            Me.RaisePropertyChanged("emailPriority")
        End Set
    End Property
    
    ''' <summary>
    ''' replyTo, senderDisplayName and subject are Strings with IsNullable true, so each one that is
    ''' Nothing is still written, as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property replyTo() As String
        Get
            Return Me.replyToField
        End Get
        Set
            Me.replyToField = value
            Me.RaisePropertyChanged("replyTo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property saveAsActivity() As System.Nullable(Of Boolean)
        Get
            Return Me.saveAsActivityField
        End Get
        Set
            Me.saveAsActivityField = value
            Me.RaisePropertyChanged("saveAsActivity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property senderDisplayName() As String
        Get
            Return Me.senderDisplayNameField
        End Get
        Set
            Me.senderDisplayNameField = value
            Me.RaisePropertyChanged("senderDisplayName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
            Me.RaisePropertyChanged("subject")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property useSignature() As System.Nullable(Of Boolean)
        Get
            Return Me.useSignatureField
        End Get
        Set
            Me.useSignatureField = value
            Me.RaisePropertyChanged("useSignature")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that SingleEmailMessage's setters can raise the PropertyChanged event declared
    ''' in this class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Extends Email with recipients, bodies, attachments and linking ids. Its Order values restart at
''' 0 because they rank only this class's members, which follow the seven inherited Email elements.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SingleEmailMessage
    Inherits Email
    
    Private bccAddressesField() As String
    
    Private ccAddressesField() As String
    
    Private charsetField As String
    
    Private documentAttachmentsField() As String
    
    Private htmlBodyField As String
    
    Private inReplyToField As String
    
    ''' <summary>
    ''' Holds EmailFileAttachment objects; the array is stored as given, so the objects are the
    ''' caller's own.
    ''' </summary>
    Private fileAttachmentsField() As EmailFileAttachment
    
    Private orgWideEmailAddressIdField As String
    
    Private plainTextBodyField As String
    
    Private referencesField As String
    
    ''' <summary>
    ''' Belongs to the outgoing message and is separate from SendEmailError.targetObjectId, although
    ''' the two share a name.
    ''' </summary>
    Private targetObjectIdField As String
    
    Private templateIdField As String
    
    Private toAddressesField() As String
    
    Private whatIdField As String
    
    ''' <summary>
    ''' The address arrays bccAddresses, ccAddresses and toAddresses use XmlElement with a name, so
    ''' each address becomes its own sibling element. For toAddresses = {"x","y"} the output holds
    ''' two toAddresses elements, and an entry that is Nothing becomes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("bccAddresses", IsNullable:=true, Order:=0)>  _
    Public Property bccAddresses() As String()
        Get
            Return Me.bccAddressesField
        End Get
        Set
            Me.bccAddressesField = value
            Me.RaisePropertyChanged("bccAddresses")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ccAddresses", IsNullable:=true, Order:=1)>  _
    Public Property ccAddresses() As String()
        Get
            Return Me.ccAddressesField
        End Get
        Set
            Me.ccAddressesField = value
            Me.RaisePropertyChanged("ccAddresses")
        End Set
    End Property
    
    ''' <summary>
    ''' charset is a String with IsNullable true, so leaving it Nothing sends a nil charset element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property charset() As String
        Get
            Return Me.charsetField
        End Get
        Set
            Me.charsetField = value
            Me.RaisePropertyChanged("charset")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the address arrays, documentAttachments and fileAttachments have no IsNullable. A
    ''' Nothing entry in either array is left out rather than written as nil, and a Nothing array
    ''' writes no elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("documentAttachments", Order:=3)>  _
    Public Property documentAttachments() As String()
        Get
            Return Me.documentAttachmentsField
        End Get
        Set
            Me.documentAttachmentsField = value
            Me.RaisePropertyChanged("documentAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' htmlBody and plainTextBody are separate elements (Order 4 and 8). Nothing in this class ties
    ''' them together, so both, one or neither may be set, and each one that is Nothing is sent as
    ''' nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property htmlBody() As String
        Get
            Return Me.htmlBodyField
        End Get
        Set
            Me.htmlBodyField = value
            Me.RaisePropertyChanged("htmlBody")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property inReplyTo() As String
        Get
            Return Me.inReplyToField
        End Get
        Set
            Me.inReplyToField = value
            Me.RaisePropertyChanged("inReplyTo")
        End Set
    End Property
    
    ''' <summary>
    ''' Each EmailFileAttachment is written as a fileAttachments element, in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fileAttachments", Order:=6)>  _
    Public Property fileAttachments() As EmailFileAttachment()
        Get
            Return Me.fileAttachmentsField
        End Get
        Set
            Me.fileAttachmentsField = value
            Me.RaisePropertyChanged("fileAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Sent as Order 7, between inReplyTo and plainTextBody, and written as nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property orgWideEmailAddressId() As String
        Get
            Return Me.orgWideEmailAddressIdField
        End Get
        Set
            Me.orgWideEmailAddressIdField = value
            Me.RaisePropertyChanged("orgWideEmailAddressId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property plainTextBody() As String
        Get
            Return Me.plainTextBodyField
        End Get
        Set
            Me.plainTextBodyField = value
            Me.RaisePropertyChanged("plainTextBody")
        End Set
    End Property
    
    ''' <summary>
    ''' references and inReplyTo are plain Strings; this class does not check their format.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property references() As String
        Get
            Return Me.referencesField
        End Get
        Set
            Me.referencesField = value
            Me.RaisePropertyChanged("references")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property targetObjectId() As String
        Get
            Return Me.targetObjectIdField
        End Get
        Set
            Me.targetObjectIdField = value
            Me.RaisePropertyChanged("targetObjectId")
        End Set
    End Property
    
    ''' <summary>
    ''' templateId sits at Order 11 between targetObjectId and toAddresses; a Nothing value is sent
    ''' as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property templateId() As String
        Get
            Return Me.templateIdField
        End Get
        Set
            Me.templateIdField = value
            Me.RaisePropertyChanged("templateId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("toAddresses", IsNullable:=true, Order:=12)>  _
    Public Property toAddresses() As String()
        Get
            Return Me.toAddressesField
        End Get
        Set
            Me.toAddressesField = value
            Me.RaisePropertyChanged("toAddresses")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 13 makes whatId the last element written for a SingleEmailMessage, after all the
    ''' inherited Email elements and the other members of this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property whatId() As String
        Get
            Return Me.whatIdField
        End Get
        Set
            ' Like every setter in this class, it stores the value first and then raises
            ' PropertyChanged through the RaisePropertyChanged it inherits from Email.
            Me.whatIdField = value
            Me.RaisePropertyChanged("whatId")
        End Set
    End Property
End Class
