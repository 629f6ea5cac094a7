' Defines the SOAP messages for six request/response operations (search, getServerTimestamp,
' setPassword, resetPassword, getUserInfo and sendEmailMessage), plus XML data types that several
' of the responses carry. Each request class puts a session header in the SOAP header, adding
' package-version or email headers where needed, and puts its arguments in a body wrapped in an
' element named after the operation. Each response class reads back a limitInfo array header and a
' result body member, which is an array for sendEmailMessage. The result types keep their values
' in private fields behind properties whose setters raise PropertyChanged on every assignment.
' Namespaces, wrapper names and Order values must match the service's own element names and
' sequence, or elements will not be matched to members.
Option Strict On
Option Explicit On


Namespace sForce
    
    ''' <summary>
    ''' IsWrapped:=True makes WCF enclose the body members in a &lt;search&gt; element in the given
    ''' namespace, so WrapperName must equal the operation's request element name.
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' hides the class from default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="search", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class searchRequest
        
        ''' <summary>
        ''' Serialized as a SOAP header element outside the &lt;search&gt; wrapper. The class never
        ''' fills it beyond the constructor argument, so the caller supplies it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' A header that holds an array. When XmlSerializer formats the message, each entry is
        ''' written as a &lt;packageVersions&gt; element. IsNullable:=False marks those entries as
        ''' non-nillable, so no xsi:nil item is produced for them.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
        Public PackageVersionHeader() As PackageVersion
        
        ''' <summary>
        ''' The only body member, so Order:=0 puts it first and alone inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public searchString As String
        
        ''' <summary>
        ''' Leaves every member Nothing, so an instance can be created first and then filled in
        ''' field by field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only assigns the arguments. The array is stored by reference, so changes the caller
        ''' makes to it before the message is serialized appear in the request.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal searchString As String)
            MyBase.New
            Me.SessionHeader = SessionHeader
            Me.PackageVersionHeader = PackageVersionHeader
            Me.searchString = searchString
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract: the body is read from inside a &lt;searchResponse&gt; wrapper, and the
    ''' header and body member below receive the matching elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="searchResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class searchResponse
        
        ''' <summary>
        ''' Each &lt;limitInfo&gt; entry in this reply header becomes one LimitInfo in the array.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        ''' <summary>
        ''' With Order:=0 and no sibling body members, this is the single child element read from
        ''' the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public result As SearchResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a reply object be built directly, for example in tests, without going through
        ''' message deserialization.
        ''' </summary>
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As SearchResult)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class GetServerTimestampResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for timestamp. GetServerTimestampResult is an XML data type in the service
        ''' namespace, and routing every write through the property lets the setter announce it.
        ''' Serializable also allows .NET runtime serialization, which works on fields such as this
        ''' one rather than on the properties.
        ''' </summary>
        Private timestampField As Date
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property timestamp() As Date
            Get
                Return Me.timestampField
            End Get
            Set
                ' Assign first, then notify, so a handler that reads timestamp sees the new value.
                ' The event fires even when the value is unchanged, including while XmlSerializer
                ' fills the object from a reply.
                Me.timestampField = value
                ' Listeners match on this literal, so it must be renamed together with the
                ' property.
                Me.RaisePropertyChanged("timestamp")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden PropertyChangedEvent delegate field, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local before the test, so a handler removed on another
            ' thread between the test and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the method returns without doing
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has no body members, so the &lt;getServerTimestamp&gt; wrapper is sent empty
    ''' and only the header carries data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getServerTimestamp", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class getServerTimestampRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The session header is the only value this message can carry, so this constructor covers
        ''' the whole request.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader)
            MyBase.New
            Me.SessionHeader = SessionHeader
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply body holds one GetServerTimestampResult inside a
    ''' &lt;getServerTimestampResponse&gt; wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getServerTimestampResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class getServerTimestampResponse
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        ''' <summary>
        ''' Its timestamp is a Date, which XmlSerializer reads from the element's xs:dateTime text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public result As GetServerTimestampResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both parts as given. Neither argument is checked for Nothing.
        ''' </summary>
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As GetServerTimestampResult)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class SetPasswordResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' SetPasswordResult declares no serialized members, so an instance read from a reply holds
        ''' no values of its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The body members are written in Order sequence inside a &lt;setPassword&gt; wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setPassword", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class setPasswordRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' Order:=0 places userId before password. With userId "u" and password "p" the body
        ''' becomes
        ''' &lt;setPassword&gt;&lt;userId&gt;u&lt;/userId&gt;&lt;password&gt;p&lt;/password&gt;&lt;/setPassword&gt;.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public userId As String
        
        ''' <summary>
        ''' Order:=1 must stay above userId's value, or the elements would swap places and no longer
        ''' follow the expected sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=1)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order of the assignments does not matter, because element order comes only from the
        ''' Order values.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal userId As String, ByVal password As String)
            MyBase.New
            Me.SessionHeader = SessionHeader
            Me.userId = userId
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply wraps a SetPasswordResult in &lt;setPasswordResponse&gt;. Because that type has no
    ''' members, the reply's data lies in its headers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setPasswordResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class setPasswordResponse
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        ''' <summary>
        ''' An empty result element still yields a SetPasswordResult instance with nothing set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public result As SetPasswordResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As SetPasswordResult)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class ResetPasswordResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the password string read from the reply's &lt;password&gt; element. It
        ''' stays Nothing if that element is absent.
        ''' </summary>
        Private passwordField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property password() As String
            Get
                ' Returns the stored reference directly, with no transformation.
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                ' Fires after every assignment, so XmlSerializer's own write during
                ' deserialization also notifies any listener already attached.
                Me.RaisePropertyChanged("password")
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
    
    ''' <summary>
    ''' The only request in this set with two SOAP headers. Both are written outside the
    ''' &lt;resetPassword&gt; wrapper, and userId is the only body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="resetPassword", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class resetPasswordRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' A second header written next to the session header. Its content is defined entirely by
        ''' EmailHeader.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public EmailHeader As EmailHeader
        
        ''' <summary>
        ''' Order:=0 with no other body members makes userId the sole child of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public userId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the headers before the body value, matching the field order above. The serialized
        ''' layout depends on the attributes, not on this order.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal EmailHeader As EmailHeader, ByVal userId As String)
            MyBase.New
            Me.SessionHeader = SessionHeader
            Me.EmailHeader = EmailHeader
            Me.userId = userId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper &lt;resetPasswordResponse&gt; around a single ResetPasswordResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="resetPasswordResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class resetPasswordResponse
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        ''' <summary>
        ''' Its password property is filled from the matching child element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public result As ResetPasswordResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As ResetPasswordResult)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    ''' <summary>
    ''' Like getServerTimestampRequest, this sends an empty &lt;getUserInfo&gt; wrapper, and the
    ''' session header is its only content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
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
    ''' The reply carries one GetUserInfoResult. That type's members are defined by
    ''' GetUserInfoResult itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getUserInfoResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class getUserInfoResponse
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        ''' <summary>
        ''' Left Nothing if the reply omits the element.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class SendEmailResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlElement("errors") with no array wrapper makes each SendEmailError a separate
        ''' &lt;errors&gt; element directly inside the result. A Nothing array writes none, and when
        ''' reading, repeated &lt;errors&gt; elements are gathered into this array.
        ''' </summary>
        Private errorsField() As SendEmailError
        
        ''' <summary>
        ''' Written after all errors elements because of Order:=1. Being a Boolean, it is False when
        ''' the element is missing from a reply.
        ''' </summary>
        Private successField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)>  _
        Public Property errors() As SendEmailError()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
                ' The event fires when the whole array reference is replaced. Changing an entry
                ' inside the existing array raises nothing.
                Me.RaisePropertyChanged("errors")
            End Set
        End Property
        
        '''<remarks/>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class SendEmailError
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each entry becomes a repeated &lt;fields&gt; element. IsNullable:=True writes a Nothing
        ''' entry as an empty element marked xsi:nil instead of dropping it, so the positions of the
        ''' other entries are kept.
        ''' </summary>
        Private fieldsField() As String
        
        ''' <summary>
        ''' The error text, second in element order.
        ''' </summary>
        Private messageField As String
        
        ''' <summary>
        ''' Third in element order. Its XML form comes from the StatusCode type's own mapping.
        ''' </summary>
        Private statusCodeField As StatusCode
        
        ''' <summary>
        ''' IsNullable:=True on its property means Nothing is written as an xsi:nil element rather
        ''' than being omitted. On read, such an element gives Nothing.
        ''' </summary>
        Private targetObjectIdField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property statusCode() As StatusCode
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                ' Like the other setters, this one does not compare the old and new values before
                ' notifying.
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        '''<remarks/>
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request whose body is a list of string identifiers inside a &lt;sendEmailMessage&gt;
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendEmailMessage", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class sendEmailMessageRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' XmlElement("ids") writes one repeated element per entry with no container. Ids {"a","b"}
        ''' give
        ''' &lt;sendEmailMessage&gt;&lt;ids&gt;a&lt;/ids&gt;&lt;ids&gt;b&lt;/ids&gt;&lt;/sendEmailMessage&gt;.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("ids")>  _
        Public ids() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array is kept by reference, not copied.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal ids() As String)
            MyBase.New
            Me.SessionHeader = SessionHeader
            Me.ids = ids
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply body is a sequence of SendEmailResult elements inside
    ''' &lt;sendEmailMessageResponse&gt;.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendEmailMessageResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Public Class sendEmailMessageResponse
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        ''' <summary>
        ''' Each &lt;result&gt; child becomes one array entry, in document order. The array is left
        ''' Nothing when no &lt;result&gt; element is present.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("result")>  _
        Public result() As SendEmailResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Accepts arrays for both the header and the body, storing each by reference without
        ''' checking its length or contents.
        ''' </summary>
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As SendEmailResult)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
End Namespace
