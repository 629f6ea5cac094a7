' Declares the SOAP header objects and async-completion types that a web-service client uses to
' talk to a service in the urn:enterprise.soap.sforce.com namespace. Each header class extends
' SoapHeader, so it is sent with a call as its own element in the SOAP envelope. The XmlSerializer
' turns each property into a child element, and the attributes decide whether a missing value is
' left out or written as nil. Each completed-event-args class keeps the object array handed over
' when an async call finishes, and its Result property returns the first element cast to that
' operation's result type. The delegates fix the handler signatures that receive those args, and
' Result should be read only inside or after the completion callback.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Sent as a SOAP header element in the service namespace. AnonymousType makes the serializer treat
''' the class as an inline element type with no named XML type of its own. IsNullable false on the
''' root means a header object is never written as a nil root element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class UserTerritoryDeleteHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Backing store for transferToUserId. It stays Nothing until the property is set.
    ''' </summary>
    Private transferToUserIdField As String
    
    ''' <summary>
    ''' IsNullable true changes what happens to Nothing. Instead of leaving the element out, the
    ''' serializer writes transferToUserId with xsi:nil="true", so the receiver still sees the
    ''' element, marked explicitly empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property transferToUserId() As String
        Get
            Return Me.transferToUserIdField
        End Get
        Set
            Me.transferToUserIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Unlike most headers here, this one holds a collection rather than flags. Its content is filled
''' from the SOAP response headers, not set by the caller before a request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class LimitInfoHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Array of LimitInfo entries. A Nothing array and an empty array both produce no limitInfo
    ''' child elements.
    ''' </summary>
    Private limitInfoField() As LimitInfo
    
    ''' <summary>
    ''' Naming the element on an array property makes the serializer write each item as a repeated
    ''' sibling limitInfo element, with no wrapping parent element. For example, an array of 3
    ''' becomes three limitInfo elements directly under the header.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("limitInfo")>  _
    Public Property limitInfo() As LimitInfo()
        Get
            Return Me.limitInfoField
        End Get
        Set
            Me.limitInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Two independent Boolean switches carried together in one header. Each is serialized as its own
''' child element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class OwnerChangeOptions
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Value-type field that defaults to False and has no Specified companion, so the serializer
    ''' always writes it. A freshly created header therefore sends an explicit false rather than
    ''' omitting the element.
    ''' </summary>
    Private transferAttachmentsField As Boolean
    
    ''' <summary>
    ''' Same rule as transferAttachmentsField: it always appears in the XML, False unless the caller
    ''' sets it.
    ''' </summary>
    Private transferOpenActivitiesField As Boolean
    
    Public Property transferAttachments() As Boolean
        Get
            Return Me.transferAttachmentsField
        End Get
        Set
            Me.transferAttachmentsField = value
        End Set
    End Property
    
    Public Property transferOpenActivities() As Boolean
        Get
            Return Me.transferOpenActivitiesField
        End Get
        Set
            Me.transferOpenActivitiesField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a rule identifier with a Boolean. Both members may be absent, so the receiver sees nil for
''' any member the caller leaves unset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class AssignmentRuleHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Reference-typed identifier. It stays Nothing until set, and the attribute on its property
    ''' turns that into an explicit nil element.
    ''' </summary>
    Private assignmentRuleIdField As String
    
    ''' <summary>
    ''' Nullable(Of Boolean) gives three states: True, False, or no value. With IsNullable on the
    ''' property, "no value" is written as an xsi:nil element rather than as false.
    ''' </summary>
    Private useDefaultRuleField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' When assignmentRuleId is Nothing, the element is still emitted with xsi:nil="true".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property assignmentRuleId() As String
        Get
            Return Me.assignmentRuleIdField
        End Get
        Set
            Me.assignmentRuleIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing value serializes as nil, so leaving this unset is different on the wire from
    ''' setting it to False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property useDefaultRule() As System.Nullable(Of Boolean)
        Get
            Return Me.useDefaultRuleField
        End Get
        Set
            Me.useDefaultRuleField = value
        End Set
    End Property
End Class

''' <summary>
''' Single-flag header. Because updateMru is a plain Boolean with no Specified partner, the element
''' is always written, as false when untouched.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class MruHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    Private updateMruField As Boolean
    
    Public Property updateMru() As Boolean
        Get
            Return Me.updateMruField
        End Get
        Set
            Me.updateMruField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the session token that accompanies authenticated calls. Setting sessionId on one
''' instance and attaching it to the client makes later requests send that value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class SessionHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Holds the token string. Nothing until assigned.
    ''' </summary>
    Private sessionIdField As String
    
    ''' <summary>
    ''' There is no IsNullable attribute here, so the default XmlSerializer rule applies: a Nothing
    ''' sessionId is left out of the header entirely rather than sent as nil.
    ''' </summary>
    Public Property sessionId() As String
        Get
            Return Me.sessionIdField
        End Get
        Set
            Me.sessionIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Two string identifiers that travel together in the header. Either can be left as Nothing
''' independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class LoginScopeHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    Private organizationIdField As String
    
    Private portalIdField As String
    
    ''' <summary>
    ''' A Nothing organizationId is dropped from the XML, because no IsNullable attribute forces a
    ''' nil element.
    ''' </summary>
    Public Property organizationId() As String
        Get
            Return Me.organizationIdField
        End Get
        Set
            Me.organizationIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Behaves like organizationId: an unset portalId produces no element.
    ''' </summary>
    Public Property portalId() As String
        Get
            Return Me.portalIdField
        End Get
        Set
            Me.portalIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a numeric option guarded by the Specified pattern, so the caller controls whether the
''' number is sent at all.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class QueryOptions
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Integer defaults to 0. On its own that value is not sent unless batchSizeSpecified is True.
    ''' </summary>
    Private batchSizeField As Integer
    
    ''' <summary>
    ''' Companion flag read by XmlSerializer through the batchSizeSpecified property. It decides
    ''' whether batchSizeField is emitted.
    ''' </summary>
    Private batchSizeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Setting batchSize alone does not put it on the wire. For example, batchSize = 500 with
    ''' batchSizeSpecified left False sends no batchSize element, and only after batchSizeSpecified
    ''' = True is 500 written.
    ''' </summary>
    Public Property batchSize() As Integer
        Get
            Return Me.batchSizeField
        End Get
        Set
            Me.batchSizeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming its own element. The serializer still uses the name
    ''' pattern: it checks the flag when writing and sets it to True when a batchSize element is
    ''' read back.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property batchSizeSpecified() As Boolean
        Get
            Return Me.batchSizeFieldSpecified
        End Get
        Set
            Me.batchSizeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One-flag header. The flag is always serialized, as false by default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class AllowFieldTruncationHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Defaults to False and is written even when untouched, because it is a value type with no
    ''' Specified flag.
    ''' </summary>
    Private allowFieldTruncationField As Boolean
    
    Public Property allowFieldTruncation() As Boolean
        Get
            Return Me.allowFieldTruncationField
        End Get
        Set
            Me.allowFieldTruncationField = value
        End Set
    End Property
End Class

''' <summary>
''' Three separate Boolean switches, each written as its own element. None depends on another, and
''' all three are sent even when left at False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class EmailHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Always serialized. False unless the caller sets it.
    ''' </summary>
    Private triggerAutoResponseEmailField As Boolean
    
    ''' <summary>
    ''' Independent of the other two flags. Always present in the XML.
    ''' </summary>
    Private triggerOtherEmailField As Boolean
    
    ''' <summary>
    ''' Also always emitted, as false on a new instance.
    ''' </summary>
    Private triggerUserEmailField As Boolean
    
    Public Property triggerAutoResponseEmail() As Boolean
        Get
            Return Me.triggerAutoResponseEmailField
        End Get
        Set
            Me.triggerAutoResponseEmailField = value
        End Set
    End Property
    
    Public Property triggerOtherEmail() As Boolean
        Get
            Return Me.triggerOtherEmailField
        End Get
        Set
            Me.triggerOtherEmailField = value
        End Set
    End Property
    
    Public Property triggerUserEmail() As Boolean
        Get
            Return Me.triggerUserEmailField
        End Get
        Set
            Me.triggerUserEmailField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a single DebugLevel value. How that value is spelled in XML is decided by the mapping of
''' the DebugLevel type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class DebuggingHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Starts at the default value of DebugLevel until assigned.
    ''' </summary>
    Private debugLevelField As DebugLevel
    
    Public Property debugLevel() As DebugLevel
        Get
            Return Me.debugLevelField
        End Get
        Set
            Me.debugLevelField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries one string. A Nothing language is omitted from the header because there is no IsNullable
''' attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class LocaleOptions
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Holds the language string, Nothing until set.
    ''' </summary>
    Private languageField As String
    
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property
End Class

''' <summary>
''' Single Boolean header, always serialized, with False as the untouched value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class StreamingEnabledHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Defaults to False. No Specified partner exists, so the element is never left out.
    ''' </summary>
    Private streamingEnabledField As Boolean
    
    Public Property streamingEnabled() As Boolean
        Get
            Return Me.streamingEnabledField
        End Get
        Set
            Me.streamingEnabledField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a list of PackageVersion entries, laid out flat in XML the same way as the limitInfo
''' header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:enterprise.soap.sforce.com", IsNullable:=false)>  _
Public Class PackageVersionHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' A Nothing or empty array sends no packageVersions elements.
    ''' </summary>
    Private packageVersionsField() As PackageVersion
    
    ''' <summary>
    ''' Each array item becomes its own packageVersions element directly under the header, with no
    ''' enclosing list element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("packageVersions")>  _
    Public Property packageVersions() As PackageVersion()
        Get
            Return Me.packageVersionsField
        End Get
        Set
            Me.packageVersionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Delivered to the login completion handler. The base class records the error, the cancel flag and
''' the caller's state object, and this class adds typed access to the returned payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class loginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw payload from the finished call. Result reads only index 0, and any later elements are
    ''' ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to code in the same assembly, so handlers receive these objects
    ''' but cannot create them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the outcome to AsyncCompletedEventArgs, which exposes it as Error, Cancelled and
        ' UserState and which RaiseExceptionIfNecessary checks.
        MyBase.New(exception, cancelled, userState)
        ' Stores the caller's array reference directly, so Result sees whatever that array holds
        ' when it is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only typed view of the login payload. The order of checks below decides whether a
    ''' failed call throws or returns.
    ''' </summary>
    Public ReadOnly Property Result() As LoginResult
        Get
            ' Must run before the cast. If Error is set it throws a TargetInvocationException
            ' wrapping that error, and if the call was cancelled it throws
            ' InvalidOperationException, so a failed call never yields a partial result.
            Me.RaiseExceptionIfNecessary
            ' CType on results(0): a Nothing element returns Nothing, a wrong type throws
            ' InvalidCastException, and a Nothing results array raises NullReferenceException
            ' here.
            Return CType(Me.results(0),LoginResult)
        End Get
    End Property
End Class

''' <summary>
''' The logout handler takes the base AsyncCompletedEventArgs directly, because there is no payload
''' class with a Result for this operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub logoutCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Signature for login completion handlers, which receive the typed args defined above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub loginCompletedEventHandler(ByVal sender As Object, ByVal e As loginCompletedEventArgs)

''' <summary>
''' Same pattern as login. Result unwraps a single DescribeSObjectResult after the error and cancel
''' checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeSObjectCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading Result on a call that failed or was cancelled throws instead of returning Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As DescribeSObjectResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast of element 0 to one DescribeSObjectResult, not an array.
            Return CType(Me.results(0),DescribeSObjectResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeSObjectCompletedEventHandler(ByVal sender As Object, ByVal e As describeSObjectCompletedEventArgs)

''' <summary>
''' Plural counterpart of describeSObject: the payload is an array of DescribeSObjectResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeSObjectsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeSObjectResult()
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts to an array type. The array from results(0) is returned as is, with no copy
            ' made here.
            Return CType(Me.results(0),DescribeSObjectResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeSObjectsCompletedEventHandler(ByVal sender As Object, ByVal e As describeSObjectsCompletedEventArgs)

''' <summary>
''' Result returns a single DescribeGlobalResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeGlobalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeGlobalResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Only results(0) is read. It must hold a DescribeGlobalResult or Nothing, or the cast
            ' fails.
            Return CType(Me.results(0),DescribeGlobalResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeGlobalCompletedEventHandler(ByVal sender As Object, ByVal e As describeGlobalCompletedEventArgs)

''' <summary>
''' Payload is an array of DescribeDataCategoryGroupResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeDataCategoryGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeDataCategoryGroupResult()
        Get
            ' Throws on error or cancellation before any cast is attempted.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeDataCategoryGroupResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeDataCategoryGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As describeDataCategoryGroupsCompletedEventArgs)

''' <summary>
''' Payload is an array of DescribeDataCategoryGroupStructureResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeDataCategoryGroupStructuresCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeDataCategoryGroupStructureResult()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element comes back as a Nothing array rather than an empty one.
            Return CType(Me.results(0),DescribeDataCategoryGroupStructureResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeDataCategoryGroupStructuresCompletedEventHandler(ByVal sender As Object, ByVal e As describeDataCategoryGroupStructuresCompletedEventArgs)

''' <summary>
''' Payload is an array of DescribeFlexiPageResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeFlexiPagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeFlexiPageResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeFlexiPageResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeFlexiPagesCompletedEventHandler(ByVal sender As Object, ByVal e As describeFlexiPagesCompletedEventArgs)

''' <summary>
''' Payload is an array of DescribeAppMenuItem.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeAppMenuCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeAppMenuItem()
        Get
            Me.RaiseExceptionIfNecessary
            ' Same order as the others: exception check first, then the cast of element 0.
            Return CType(Me.results(0),DescribeAppMenuItem())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeAppMenuCompletedEventHandler(ByVal sender As Object, ByVal e As describeAppMenuCompletedEventArgs)

''' <summary>
''' Result returns one DescribeGlobalTheme object, not an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeGlobalThemeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeGlobalTheme
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeGlobalTheme)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeGlobalThemeCompletedEventHandler(ByVal sender As Object, ByVal e As describeGlobalThemeCompletedEventArgs)

''' <summary>
''' Payload is an array of DescribeThemeItem.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeThemeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeThemeItem()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeThemeItem())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeThemeCompletedEventHandler(ByVal sender As Object, ByVal e As describeThemeCompletedEventArgs)

''' <summary>
''' Result returns a single DescribeLayoutResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeLayoutCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeLayoutResult
        Get
            ' A failed or cancelled call surfaces as an exception from this getter, not from the
            ' handler invocation.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeLayoutResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeLayoutCompletedEventHandler(ByVal sender As Object, ByVal e As describeLayoutCompletedEventArgs)

''' <summary>
''' Result returns a single DescribeSoftphoneLayoutResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeSoftphoneLayoutCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeSoftphoneLayoutResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeSoftphoneLayoutResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeSoftphoneLayoutCompletedEventHandler(ByVal sender As Object, ByVal e As describeSoftphoneLayoutCompletedEventArgs)

''' <summary>
''' Payload is an array of DescribeSearchLayoutResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeSearchLayoutsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeSearchLayoutResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeSearchLayoutResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeSearchLayoutsCompletedEventHandler(ByVal sender As Object, ByVal e As describeSearchLayoutsCompletedEventArgs)

''' <summary>
''' Payload is an array of DescribeSearchScopeOrderResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeSearchScopeOrderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeSearchScopeOrderResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeSearchScopeOrderResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeSearchScopeOrderCompletedEventHandler(ByVal sender As Object, ByVal e As describeSearchScopeOrderCompletedEventArgs)

''' <summary>
''' Result returns a single DescribeCompactLayoutsResult. The type name is plural, but the cast is
''' to one object, not an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeCompactLayoutsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeCompactLayoutsResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeCompactLayoutsResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeCompactLayoutsCompletedEventHandler(ByVal sender As Object, ByVal e As describeCompactLayoutsCompletedEventArgs)

''' <summary>
''' Payload is an array of DescribeApprovalLayout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeApprovalLayoutCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeApprovalLayout()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeApprovalLayout())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeApprovalLayoutCompletedEventHandler(ByVal sender As Object, ByVal e As describeApprovalLayoutCompletedEventArgs)

''' <summary>
''' Payload is an array of DescribeTabSetResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class describeTabsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DescribeTabSetResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeTabSetResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeTabsCompletedEventHandler(ByVal sender As Object, ByVal e As describeTabsCompletedEventArgs)

''' <summary>
''' Payload is an array of SaveResult, the same type the update completion returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class createCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SaveResult()
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is expected to be a SaveResult array. Each entry in that array is a
            ' separate result object.
            Return CType(Me.results(0),SaveResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub createCompletedEventHandler(ByVal sender As Object, ByVal e As createCompletedEventArgs)

''' <summary>
''' Shares the SaveResult array type with create but is a distinct class, so create and update
''' handlers cannot be swapped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class updateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SaveResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SaveResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub updateCompletedEventHandler(ByVal sender As Object, ByVal e As updateCompletedEventArgs)

''' <summary>
''' Payload is an array of UpsertResult rather than SaveResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class upsertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpsertResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UpsertResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub upsertCompletedEventHandler(ByVal sender As Object, ByVal e As upsertCompletedEventArgs)

''' <summary>
''' Payload is an array of MergeResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class mergeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MergeResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MergeResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub mergeCompletedEventHandler(ByVal sender As Object, ByVal e As mergeCompletedEventArgs)

''' <summary>
''' Payload is an array of DeleteResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class deleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub deleteCompletedEventHandler(ByVal sender As Object, ByVal e As deleteCompletedEventArgs)

''' <summary>
''' Payload is an array of UndeleteResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class undeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UndeleteResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UndeleteResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub undeleteCompletedEventHandler(ByVal sender As Object, ByVal e As undeleteCompletedEventArgs)

''' <summary>
''' Payload is an array of EmptyRecycleBinResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class emptyRecycleBinCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As EmptyRecycleBinResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),EmptyRecycleBinResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub emptyRecycleBinCompletedEventHandler(ByVal sender As Object, ByVal e As emptyRecycleBinCompletedEventArgs)

''' <summary>
''' Payload is an array of sObject records rather than a status type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class retrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As sObject()
        Get
            Me.RaiseExceptionIfNecessary
            ' The returned array is the same instance stored in results(0), so changing its
            ' entries changes what later reads of Result see.
            Return CType(Me.results(0),sObject())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub retrieveCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveCompletedEventArgs)

''' <summary>
''' Payload is an array of ProcessResult, following the same check-then-cast order as every args
''' class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class processCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ProcessResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ProcessResult())
        End Get
    End Property
End Class

''' <summary>
''' Signature for process completion handlers, which receive processCompletedEventArgs and read
''' Result only after the call has finished.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub processCompletedEventHandler(ByVal sender As Object, ByVal e As processCompletedEventArgs)
