Imports System.ComponentModel

''' <summary>
''' Wraps the outcome of an asynchronous convertLead call. Every *CompletedEventArgs class below
''' follows this same pattern: the base class holds the error and cancel state, and slot 0 of
''' the results array holds the return value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class convertLeadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only element 0 is ever read. Any further elements in the array are kept but never
    ''' exposed.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend, so only code in this assembly can build these args. The caller's array reference
    ''' is stored as is, so changes the caller makes to it later show through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As LeadConvertResult()
        Get
            ' This check must come before the array is indexed. If the call failed, it throws
            ' a TargetInvocationException that wraps the error, and if the call was cancelled
            ' it throws InvalidOperationException. Without it, a failed or cancelled call
            ' would go on to read whatever array it was given. Check Error and Cancelled first
            ' if you want to avoid the throw.
            Me.RaiseExceptionIfNecessary
            ' The cast runs again on every read. A Nothing element comes back as Nothing, and
            ' an element of any other type throws InvalidCastException.
            Return CType(Me.results(0),LeadConvertResult())
        End Get
    End Property
End Class

''' <summary>
''' Same pattern as convertLeadCompletedEventArgs. Result is an array of
''' InvalidateSessionsResult, and reading it throws on error or cancel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class invalidateSessionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As InvalidateSessionsResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),InvalidateSessionsResult())
        End Get
    End Property
End Class

''' <summary>
''' Same pattern. Result is a single GetDeletedResult, not an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getDeletedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As GetDeletedResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetDeletedResult)
        End Get
    End Property
End Class

''' <summary>
''' Same pattern. Result is a single GetUpdatedResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getUpdatedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As GetUpdatedResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetUpdatedResult)
        End Get
    End Property
End Class

''' <summary>
''' The query, queryAll and queryMore args all return QueryResult. One routine can therefore
''' handle the result of any of the three, even though the event args types differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class queryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As QueryResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),QueryResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class queryAllCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As QueryResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),QueryResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class queryMoreCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As QueryResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),QueryResult)
        End Get
    End Property
End Class

''' <summary>
''' Same pattern. Result is a single SearchResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class searchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As SearchResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SearchResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getServerTimestampCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As GetServerTimestampResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetServerTimestampResult)
        End Get
    End Property
End Class

''' <summary>
''' Same pattern. Reading Result throws before anything is returned if the password call failed
''' or was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class setPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As SetPasswordResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetPasswordResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class resetPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As ResetPasswordResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ResetPasswordResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getUserInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As GetUserInfoResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetUserInfoResult)
        End Get
    End Property
End Class

''' <summary>
''' sendEmailMessage and sendEmail both return SendEmailResult arrays. They differ only in the
''' event args type that carries them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class sendEmailMessageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As SendEmailResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SendEmailResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class sendEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As SendEmailResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SendEmailResult())
        End Get
    End Property
End Class

''' <summary>
''' Same pattern for the quick action calls that follow. Each one returns an array of its own
''' result type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class performQuickActionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As PerformQuickActionResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PerformQuickActionResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class describeQuickActionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DescribeQuickActionResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeQuickActionResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class describeAvailableQuickActionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DescribeAvailableQuickActionResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeAvailableQuickActionResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class retrieveQuickActionTemplatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As QuickActionTemplateResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),QuickActionTemplateResult())
        End Get
    End Property
End Class

''' <summary>
''' XmlSerializer writes and reads each member by its name. Renaming a member changes the text
''' on the wire, and text the service sends that matches no member makes deserialization throw
''' InvalidOperationException. An unset field of this type is 0, which is AppSwitcher.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum AppMenuType
    AppSwitcher
    Salesforce1
    NetworkTabs
End Enum

''' <summary>
''' Members number from 0 in the order listed. An unset DebugLevel field is therefore None (0),
''' and Db is 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum DebugLevel
    None
    DebugOnly
    Db
End Enum

''' <summary>
''' Values run from Highest = 0 to Lowest = 4, so a smaller number means a higher priority. An
''' unset EmailPriority field is Highest, not Normal, so set it explicitly if Normal is
''' intended.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum EmailPriority
    Highest
    High
    Normal
    Low
    Lowest
End Enum

''' <summary>
''' This enum lives in the fault namespace, unlike the other enums here, which use
''' urn:enterprise.soap.sforce.com. Changing the namespace stops fault codes from matching
''' during deserialization. Each name must match the service's text character for character,
''' because the serializer maps text to members by exact name. There are 132 members numbered 0
''' to 131 by position. Inserting one in the middle shifts the numeric value of every later
''' member, which matters wherever these codes are stored or compared as integers. An unset
''' field reads as APEX_TRIGGER_COUPLING_LIMIT (0), so do not treat a default value as "no
''' error".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Public Enum ExceptionCode
    APEX_TRIGGER_COUPLING_LIMIT
    API_CURRENTLY_DISABLED
    API_DISABLED_FOR_ORG
    ARGUMENT_OBJECT_PARSE_ERROR
    BATCH_PROCESSING_HALTED
    CANNOT_DELETE_OWNER
    CANT_ADD_STANDADRD_PORTAL_USER_TO_TERRITORY
    CANT_ADD_STANDARD_PORTAL_USER_TO_TERRITORY
    CIRCULAR_OBJECT_GRAPH
    CLIENT_NOT_ACCESSIBLE_FOR_USER
    CLIENT_REQUIRE_UPDATE_FOR_USER
    CONTENT_HUB_AUTHENTICATION_EXCEPTION
    CONTENT_HUB_FILE_DOWNLOAD_EXCEPTION
    CONTENT_HUB_FILE_NOT_FOUND_EXCEPTION
    CONTENT_HUB_INVALID_OBJECT_TYPE_EXCEPTION
    CONTENT_HUB_SECURITY_EXCEPTION
    CONTENT_HUB_UNEXPECTED_EXCEPTION
    CUSTOM_METADATA_LIMIT_EXCEEDED
    DATACLOUD_API_CLIENT_EXCEPTION
    DATACLOUD_API_DISABLED_EXCEPTION
    DATACLOUD_API_SERVER_BUSY_EXCEPTION
    DATACLOUD_API_SERVER_EXCEPTION
    DATACLOUD_API_TIMEOUT_EXCEPTION
    DATACLOUD_API_UNAVAILABLE
    DUPLICATE_ARGUMENT_VALUE
    DUPLICATE_VALUE
    EMAIL_BATCH_SIZE_LIMIT_EXCEEDED
    EMAIL_TO_CASE_INVALID_ROUTING
    EMAIL_TO_CASE_LIMIT_EXCEEDED
    EMAIL_TO_CASE_NOT_ENABLED
    ENVIRONMENT_HUB_MEMBERSHIP_CONFLICT
    EXCEEDED_ID_LIMIT
    EXCEEDED_LEAD_CONVERT_LIMIT
    EXCEEDED_MAX_SIZE_REQUEST
    EXCEEDED_MAX_TYPES_LIMIT
    EXCEEDED_QUOTA
    EXTERNAL_OBJECT_AUTHENTICATION_EXCEPTION
    EXTERNAL_OBJECT_CONNECTION_EXCEPTION
    EXTERNAL_OBJECT_EXCEPTION
    EXTERNAL_OBJECT_UNSUPPORTED_EXCEPTION
    FEDERATED_SEARCH_ERROR
    FEED_NOT_ENABLED_FOR_OBJECT
    FUNCTIONALITY_NOT_ENABLED
    FUNCTIONALITY_TEMPORARILY_UNAVAILABLE
    ILLEGAL_QUERY_PARAMETER_VALUE
    INACTIVE_OWNER_OR_USER
    INACTIVE_PORTAL
    INSUFFICIENT_ACCESS
    INTERNAL_CANVAS_ERROR
    INVALID_ASSIGNMENT_RULE
    INVALID_BATCH_REQUEST
    INVALID_BATCH_SIZE
    INVALID_CLIENT
    INVALID_CROSS_REFERENCE_KEY
    INVALID_DATE_FORMAT
    INVALID_FIELD
    INVALID_FILTER_LANGUAGE
    INVALID_FILTER_VALUE
    INVALID_ID_FIELD
    INVALID_INPUT_COMBINATION
    INVALID_LOCALE_LANGUAGE
    INVALID_LOCATOR
    INVALID_LOGIN
    INVALID_MULTIPART_REQUEST
    INVALID_NEW_PASSWORD
    INVALID_OPERATION
    INVALID_OPERATION_WITH_EXPIRED_PASSWORD
    INVALID_PACKAGE_VERSION
    INVALID_PAGING_OPTION
    INVALID_QUERY_FILTER_OPERATOR
    INVALID_QUERY_LOCATOR
    INVALID_QUERY_SCOPE
    INVALID_REPLICATION_DATE
    INVALID_SEARCH
    INVALID_SEARCH_SCOPE
    INVALID_SESSION_ID
    INVALID_SOAP_HEADER
    INVALID_SORT_OPTION
    INVALID_SSO_GATEWAY_URL
    INVALID_TYPE
    INVALID_TYPE_FOR_OPERATION
    JIGSAW_ACTION_DISABLED
    JIGSAW_IMPORT_LIMIT_EXCEEDED
    JIGSAW_REQUEST_NOT_SUPPORTED
    JSON_PARSER_ERROR
    LICENSING_UNKNOWN_ERROR
    LIMIT_EXCEEDED
    LOGIN_CHALLENGE_ISSUED
    LOGIN_CHALLENGE_PENDING
    LOGIN_DURING_RESTRICTED_DOMAIN
    LOGIN_DURING_RESTRICTED_TIME
    LOGIN_MUST_USE_SECURITY_TOKEN
    MALFORMED_ID
    MALFORMED_QUERY
    MALFORMED_SEARCH
    MISSING_ARGUMENT
    MISSING_RECORD
    MUTUAL_AUTHENTICATION_FAILED
    NOT_MODIFIED
    NO_SOFTPHONE_LAYOUT
    NUMBER_OUTSIDE_VALID_RANGE
    OPERATION_TOO_LARGE
    ORG_IN_MAINTENANCE
    ORG_IS_DOT_ORG
    ORG_IS_SIGNING_UP
    ORG_LOCKED
    ORG_NOT_OWNED_BY_INSTANCE
    PASSWORD_LOCKOUT
    PORTAL_NO_ACCESS
    POST_BODY_PARSE_ERROR
    QUERY_TIMEOUT
    QUERY_TOO_COMPLICATED
    REQUEST_LIMIT_EXCEEDED
    REQUEST_RUNNING_TOO_LONG
    SERVER_UNAVAILABLE
    SERVICE_DESK_NOT_ENABLED
    SOCIALCRM_FEEDSERVICE_API_CLIENT_EXCEPTION
    SOCIALCRM_FEEDSERVICE_API_SERVER_EXCEPTION
    SOCIALCRM_FEEDSERVICE_API_UNAVAILABLE
    SSO_SERVICE_DOWN
    TOO_MANY_APEX_REQUESTS
    TOO_MANY_RECIPIENTS
    TOO_MANY_RECORDS
    TRIAL_EXPIRED
    UNABLE_TO_LOCK_ROW
    UNKNOWN_ATTACHMENT_EXCEPTION
    UNKNOWN_EXCEPTION
    UNSUPPORTED_API_VERSION
    UNSUPPORTED_ATTACHMENT_ENCODING
    UNSUPPORTED_CLIENT
    UNSUPPORTED_MEDIA_TYPE
    XML_PARSER_ERROR
End Enum

''' <summary>
''' The upper-case names are the exact wire text. SMALL = 0, MEDIUM = 1 and LARGE = 2, so an
''' unset field means SMALL.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum ReportChartSize
    SMALL
    MEDIUM
    LARGE
End Enum

''' <summary>
''' Read = 0, Edit = 1 and All = 2, so an unset field means Read. Reordering the members changes
''' any stored numeric value but leaves the XML text the same.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum ShareAccessLevel
    Read
    Edit
    All
End Enum
