' Carries the outcome of each asynchronous service call to the code that handles its completion.
' For each call there is an event args class and a matching delegate. The args class takes an
' object array, an exception, a cancel flag and a state object from the caller. Its Result
' property first lets the base class throw for a failed or cancelled call, then casts element 0 of
' the array to that call's result type. The delegate fixes the signature a handler must have to
' receive those args. Each instance is built once and then only read, because no member here
' writes to its fields after construction.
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
        ' VB requires the base constructor call to be the first statement, so Error, Cancelled and
        ' UserState are fixed before results is stored. UserState hands back whatever object the
        ' caller passed when starting the call, which lets a handler tell several overlapping
        ' calls apart.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' The returned array is the same instance held in slot 0, not a copy. A handler that edits its
    ''' elements changes what any later reader of Result sees.
    ''' </summary>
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
''' Each delegate here is the callback signature for one asynchronous service call. The second
''' parameter carries that call's outcome, and sender is typed only as Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub convertLeadCompletedEventHandler(ByVal sender As Object, ByVal e As convertLeadCompletedEventArgs)

''' <summary>
''' Same pattern as convertLeadCompletedEventArgs. Result is an array of
''' InvalidateSessionsResult, and reading it throws on error or cancel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class invalidateSessionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Result reads only index 0. An array of length 0 makes Result throw IndexOutOfRangeException,
    ''' and a Nothing array makes it throw NullReferenceException, but only once the error and
    ''' cancel checks have passed.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The constructor checks none of its arguments. A Nothing or empty results array is accepted
    ''' here and fails only when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Each read repeats both the check and the cast, and neither outcome is cached. A failed call
    ''' therefore throws on every read, not just the first.
    ''' </summary>
    Public ReadOnly Property Result() As InvalidateSessionsResult()
        Get
            ' When Error is set this throws even if Cancelled is false. A handler that reads
            ' Result without checking Error turns a service fault into an exception inside the
            ' handler.
            Me.RaiseExceptionIfNecessary
            ' For example, if slot 0 holds an array of three InvalidateSessionsResult, this
            ' returns that three-element array. If slot 0 is Nothing, it returns Nothing rather
            ' than an empty array.
            Return CType(Me.results(0),InvalidateSessionsResult())
        End Get
    End Property
End Class

''' <summary>
''' Handlers must match this exact signature. A handler written for another call's args type cannot
''' be attached here, even when both calls return the same result type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub invalidateSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As invalidateSessionsCompletedEventArgs)

''' <summary>
''' Same pattern. Result is a single GetDeletedResult, not an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getDeletedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 is read as a lone GetDeletedResult rather than an array. An array placed there would
    ''' make the cast below throw InvalidCastException.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only the reference is stored. The constructor neither reads nor validates slot 0, so a
        ' wrong element type stays hidden until Result is read.
        Me.results = results
    End Sub

    ''' <summary>
    ''' A Nothing in slot 0 comes back as a Nothing GetDeletedResult. Callers have to test for
    ''' Nothing before reading its members.
    ''' </summary>
    Public ReadOnly Property Result() As GetDeletedResult
        Get
            ' This guard depends only on the base class state set in the constructor, never on the
            ' results array. A failed call throws here even if slot 0 holds a valid object.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetDeletedResult)
        End Get
    End Property
End Class

''' <summary>
''' The sender argument is typed as Object. A handler that needs the object that raised the event
''' has to cast it itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub getDeletedCompletedEventHandler(ByVal sender As Object, ByVal e As getDeletedCompletedEventArgs)

''' <summary>
''' Same pattern. Result is a single GetUpdatedResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getUpdatedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' This field is written only in the constructor. Once built, an instance reports the same
    ''' Error, Cancelled and result for its lifetime, apart from changes made through the caller's
    ''' own array reference.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Returns the single GetUpdatedResult in slot 0. The getUpdated and getDeleted args share this
    ''' shape, but their result types differ, so a value from one cannot be cast to the other's
    ''' type.
    ''' </summary>
    Public ReadOnly Property Result() As GetUpdatedResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetUpdatedResult)
        End Get
    End Property
End Class

''' <summary>
''' The getUpdated completion delegate differs from the getDeleted one above only in its args type.
''' That type alone decides which completion a handler can be attached to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub getUpdatedCompletedEventHandler(ByVal sender As Object, ByVal e As getUpdatedCompletedEventArgs)

''' <summary>
''' The query, queryAll and queryMore args all return QueryResult. One routine can therefore
''' handle the result of any of the three, even though the event args types differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class queryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The queryAll and queryMore classes below repeat this layout, and each instance keeps its own
    ''' array.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' If slot 0 holds an object of a type derived from QueryResult, the cast succeeds and that
    ''' derived object is returned as it is.
    ''' </summary>
    Public ReadOnly Property Result() As QueryResult
        Get
            ' Throws before the cast, so a failed query never reaches the type check on slot 0.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),QueryResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub queryCompletedEventHandler(ByVal sender As Object, ByVal e As queryCompletedEventArgs)

''' <summary>
''' Args for the queryAll call. Apart from the type name, it matches queryCompletedEventArgs member
''' for member, so a change made to one of the three query classes is not picked up by the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class queryAllCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Takes the same four arguments as the query constructor, in the same order. The base class
    ''' keeps the exception, flag and state, and this class keeps the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Returns QueryResult exactly as the query class does. The handler delegate for this class,
    ''' not the result type, decides which of the three calls a handler is bound to.
    ''' </summary>
    Public ReadOnly Property Result() As QueryResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),QueryResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub queryAllCompletedEventHandler(ByVal sender As Object, ByVal e As queryAllCompletedEventArgs)

''' <summary>
''' Args for queryMore, the third class whose Result is a QueryResult.
''' </summary>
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
            ' For example, if slot 0 holds a QueryResult, that object comes back. If it holds a
            ' String, the cast throws InvalidCastException.
            Return CType(Me.results(0),QueryResult)
        End Get
    End Property
End Class

''' <summary>
''' A handler attached through this delegate receives only queryMore completions, even though the
''' value it reads has the same type as a query or queryAll result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub queryMoreCompletedEventHandler(ByVal sender As Object, ByVal e As queryMoreCompletedEventArgs)

''' <summary>
''' Same pattern. Result is a single SearchResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class searchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Keeps the array for a search completion. As in the other classes, slot 0 alone is exposed.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Result is a single object, so this property yields either one SearchResult or Nothing, never
    ''' a zero-length array.
    ''' </summary>
    Public ReadOnly Property Result() As SearchResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SearchResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub searchCompletedEventHandler(ByVal sender As Object, ByVal e As searchCompletedEventArgs)

''' <summary>
''' Args for getServerTimestamp, whose result is one GetServerTimestampResult taken from slot 0.
''' </summary>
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
            ' The base check runs first, so a cancelled timestamp request throws
            ' InvalidOperationException instead of returning Nothing.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetServerTimestampResult)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the timestamp completion. Its args type is the only thing that separates it from
''' the other handler signatures here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub getServerTimestampCompletedEventHandler(ByVal sender As Object, ByVal e As getServerTimestampCompletedEventArgs)

''' <summary>
''' Same pattern. Reading Result throws before anything is returned if the password call failed
''' or was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class setPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the array for a setPassword completion. The array is never inspected unless Result is
    ''' read.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Returns one SetPasswordResult rather than an array, so each completion carries a single
    ''' result object.
    ''' </summary>
    Public ReadOnly Property Result() As SetPasswordResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetPasswordResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub setPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As setPasswordCompletedEventArgs)

''' <summary>
''' Args for resetPassword, built the same way as those for setPassword.
''' </summary>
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

    ''' <summary>
    ''' ResetPasswordResult is a different type from SetPasswordResult, so the two password calls
    ''' need separate handlers and cannot share a result variable typed for one of them.
    ''' </summary>
    Public ReadOnly Property Result() As ResetPasswordResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ResetPasswordResult)
        End Get
    End Property
End Class

''' <summary>
''' Handlers for resetPassword must take resetPasswordCompletedEventArgs. A setPassword handler does
''' not fit this signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub resetPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As resetPasswordCompletedEventArgs)

''' <summary>
''' Args for getUserInfo, which yields one GetUserInfoResult.
''' </summary>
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

    ''' <summary>
    ''' A handler that stores this value keeps a reference to the same object held in slot 0, not a
    ''' snapshot of it.
    ''' </summary>
    Public ReadOnly Property Result() As GetUserInfoResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetUserInfoResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub getUserInfoCompletedEventHandler(ByVal sender As Object, ByVal e As getUserInfoCompletedEventArgs)

''' <summary>
''' sendEmailMessage and sendEmail both return SendEmailResult arrays. They differ only in the
''' event args type that carries them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class sendEmailMessageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Elements beyond index 0 are held but cannot be reached through this class.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' The sendEmail args below return the same SendEmailResult array type, so one routine can take
    ''' the value from either.
    ''' </summary>
    Public ReadOnly Property Result() As SendEmailResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SendEmailResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub sendEmailMessageCompletedEventHandler(ByVal sender As Object, ByVal e As sendEmailMessageCompletedEventArgs)

''' <summary>
''' Args for sendEmail. Only the class name sets it apart from the sendEmailMessage args above.
''' </summary>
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
            ' If the send failed, the exception surfaces here when Result is read. Nothing is
            ' thrown earlier, when the args are built.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SendEmailResult())
        End Get
    End Property
End Class

''' <summary>
''' Has the same signature shape as the sendEmailMessage delegate, but the two are not
''' interchangeable because their args types differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub sendEmailCompletedEventHandler(ByVal sender As Object, ByVal e As sendEmailCompletedEventArgs)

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

    ''' <summary>
    ''' Each of the four quick action args classes returns its own array type. Their Result values
    ''' cannot be passed interchangeably, even though the classes are built the same way.
    ''' </summary>
    Public ReadOnly Property Result() As PerformQuickActionResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PerformQuickActionResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub performQuickActionsCompletedEventHandler(ByVal sender As Object, ByVal e As performQuickActionsCompletedEventArgs)

''' <summary>
''' Args for describeQuickActions, whose Result is a DescribeQuickActionResult array.
''' </summary>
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
            ' A Nothing in slot 0 yields a Nothing array, and an element of another array type
            ' throws InvalidCastException.
            Return CType(Me.results(0),DescribeQuickActionResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeQuickActionsCompletedEventHandler(ByVal sender As Object, ByVal e As describeQuickActionsCompletedEventArgs)

''' <summary>
''' Args for describeAvailableQuickActions. The result type differs from describeQuickActions even
''' though both names describe quick actions.
''' </summary>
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

    ''' <summary>
    ''' Returns the DescribeAvailableQuickActionResult array held in slot 0, after the same error
    ''' and cancel check as the other classes.
    ''' </summary>
    Public ReadOnly Property Result() As DescribeAvailableQuickActionResult()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DescribeAvailableQuickActionResult())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub describeAvailableQuickActionsCompletedEventHandler(ByVal sender As Object, ByVal e As describeAvailableQuickActionsCompletedEventArgs)

''' <summary>
''' Args for retrieveQuickActionTemplates, the last of the quick action completions.
''' </summary>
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
            ' For example, with slot 0 holding a two-element QuickActionTemplateResult array, this
            ' returns those two elements in the same array instance.
            Return CType(Me.results(0),QuickActionTemplateResult())
        End Get
    End Property
End Class

''' <summary>
''' The last handler signature here. Like the others, it pairs Object as sender with its own args
''' class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub retrieveQuickActionTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveQuickActionTemplatesCompletedEventArgs)
