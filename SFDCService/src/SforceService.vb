' Exposes each operation it declares in three forms on one SoapHttpClientProtocol subclass: a
' blocking method that hands its parameters to Invoke and casts slot 0 of the answer, an XxxAsync
' pair that hands the same parameters to InvokeAsync, and a private OnXxxOperationCompleted
' callback that turns the framework's completion arguments into the public XxxCompleted event. The
' header properties are instance state shared by all calls. Each request sends the ones its
' SoapHeader attributes name, and the limit info header is written back after the answer. login
' sends only the login scope header and every other operation sends the session header instead, so
' the usual order is login, then setting that header, then anything else.
Option Strict Off
Option Explicit On


''' <summary>
''' The ASMX proxy for the enterprise SOAP API: one method per operation of the Soap contract,
''' document/literal, wrapped, every body element in the enterprise namespace. Body types are the
''' data classes of SFDCService.sForce; the headers are the SoapHeader classes of this project,
''' set through the XxxValue properties below. No address is written here: set Url before the
''' first call (after login, to the serverUrl it returned).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="SoapBinding", [Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SforceService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Read only by login, the one operation whose attributes name LoginScopeHeaderValue. Every
    ''' other call ignores it, so leaving it set after login changes no later request.
    ''' </summary>
    Private loginScopeHeaderValueField As LoginScopeHeader
    
    ''' <summary>
    ''' Held by reference: the framework serializes whatever the assigned SessionHeader object holds
    ''' when a request is built. Changing a member of the object already assigned therefore changes
    ''' what later calls send, without assigning the property again.
    ''' </summary>
    Private sessionHeaderValueField As SessionHeader
    
    ''' <summary>
    ''' Sent by every describe call, by every data-changing call except emptyRecycleBin, and by
    ''' retrieve, query, search and the three quick-action lookups. queryAll, queryMore, getDeleted,
    ''' getUpdated, logout, invalidateSessions, getServerTimestamp, the two password calls,
    ''' getUserInfo and both email calls leave it out.
    ''' </summary>
    Private packageVersionHeaderValueField As PackageVersionHeader
    
    ''' <summary>
    ''' Sent by exactly seven operations: describeSObject, describeSObjects,
    ''' describeDataCategoryGroups, describeDataCategoryGroupStructures, describeQuickActions,
    ''' describeAvailableQuickActions and retrieveQuickActionTemplates. Setting it has no effect on
    ''' queries, writes or the other describe calls.
    ''' </summary>
    Private localeOptionsValueField As LocaleOptions
    
    ''' <summary>
    ''' The only field the framework writes rather than reads. Every operation except login lists it
    ''' as an out header, so each such completed call replaces it, while login leaves the previous
    ''' value untouched. Read it straight after the call whose answer it should describe, before
    ''' another call on this instance overwrites it.
    ''' </summary>
    Private limitInfoHeaderValueField As LimitInfoHeader
    
    ''' <summary>
    ''' Read only by create, update, upsert, merge and performQuickActions. delete, undelete,
    ''' process and convertLead share other write headers but do not send this one.
    ''' </summary>
    Private assignmentRuleHeaderValueField As AssignmentRuleHeader
    
    ''' <summary>
    ''' Read by seven operations: create, update, upsert, merge, performQuickActions, retrieve and
    ''' query. queryAll and queryMore send the query options but not this header.
    ''' </summary>
    Private mruHeaderValueField As MruHeader
    
    ''' <summary>
    ''' Shares its nine operations with the streaming and debugging headers below: create, update,
    ''' upsert, merge, delete, undelete, process, convertLead and performQuickActions. No describe,
    ''' query or search call sends it.
    ''' </summary>
    Private allowFieldTruncationHeaderValueField As AllowFieldTruncationHeader
    
    ''' <summary>
    ''' Sent on the same nine operations as the field truncation header. Each of the three is a
    ''' separate property, so one can be set or cleared without affecting the others.
    ''' </summary>
    Private streamingEnabledHeaderValueField As StreamingEnabledHeader
    
    ''' <summary>
    ''' Sent on the same nine operations as the two fields above. It is declared in the outgoing
    ''' direction only, so unlike the limit info field the framework never writes a value back into
    ''' it.
    ''' </summary>
    Private debuggingHeaderValueField As DebuggingHeader
    
    ''' <summary>
    ''' Read by create, update, upsert, merge, delete, resetPassword and performQuickActions.
    ''' sendEmail and sendEmailMessage do not list it, so it has no effect on them.
    ''' </summary>
    Private emailHeaderValueField As EmailHeader
    
    ''' <summary>
    ''' Sent by only three operations: update, upsert and performQuickActions. create and merge send
    ''' every other write header but not this one.
    ''' </summary>
    Private ownerChangeOptionsValueField As OwnerChangeOptions
    
    ''' <summary>
    ''' Read by delete alone; no other operation's attributes name it.
    ''' </summary>
    Private userTerritoryDeleteHeaderValueField As UserTerritoryDeleteHeader
    
    ''' <summary>
    ''' Read by retrieve, query, queryAll and queryMore. Because queryMore sends it too, a value
    ''' changed between pages of one result goes out with the next page request.
    ''' </summary>
    Private queryOptionsValueField As QueryOptions
    
    ''' <summary>
    ''' Cache for the delegate handed to InvokeAsync. It starts as Nothing and loginAsync fills it
    ''' on first use, so repeated async logins reuse one delegate instead of building one per call.
    ''' Each operation has its own field of this kind, read and written only by its own XxxAsync
    ''' method.
    ''' </summary>
    Private loginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeSObjectOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeSObjectsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeGlobalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeDataCategoryGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeDataCategoryGroupStructuresOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeFlexiPagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeAppMenuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeGlobalThemeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeThemeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeLayoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeSoftphoneLayoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeSearchLayoutsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeSearchScopeOrderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeCompactLayoutsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeApprovalLayoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeTabsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private createOperationCompleted As System.Threading.SendOrPostCallback
    
    Private updateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private upsertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private mergeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private deleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private undeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private emptyRecycleBinOperationCompleted As System.Threading.SendOrPostCallback
    
    Private retrieveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private processOperationCompleted As System.Threading.SendOrPostCallback
    
    Private convertLeadOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Points to the one callback that builds no operation-specific argument type. logout returns
    ''' nothing, so its event carries the framework's AsyncCompletedEventArgs.
    ''' </summary>
    Private logoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private invalidateSessionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDeletedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getUpdatedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private queryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private queryAllOperationCompleted As System.Threading.SendOrPostCallback
    
    Private queryMoreOperationCompleted As System.Threading.SendOrPostCallback
    
    Private searchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getServerTimestampOperationCompleted As System.Threading.SendOrPostCallback
    
    Private setPasswordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private resetPasswordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getUserInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private sendEmailMessageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private sendEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private performQuickActionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeQuickActionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private describeAvailableQuickActionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Last of the per-operation delegate caches. They are written without locking, but two first
    ''' calls racing here would only build two delegates to the same method, and either one leads to
    ''' the same callback.
    ''' </summary>
    Private retrieveQuickActionTemplatesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Sets no Url; the caller does.
    ''' </summary>
    Public Sub New()
        ' Leaves every header property Nothing. Until they are assigned, no optional header goes
        ' out, and login sends no login scope header.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The framework finds this member through the string in login's SoapHeader attribute, not
    ''' through the property itself. Renaming any XxxValue property therefore requires changing the
    ''' matching attribute strings too, or the header mapping breaks.
    ''' </summary>
    Public Property LoginScopeHeaderValue() As LoginScopeHeader
        Get
            Return Me.loginScopeHeaderValueField
        End Get
        Set
            Me.loginScopeHeaderValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sent with every call but login. Set it to a SessionHeader holding the sessionId that
    ''' login returned; Nothing sends no session.
    ''' </summary>
    Public Property SessionHeaderValue() As SessionHeader
        Get
            ' Returns the object itself, not a copy, so code that reads it and changes a member
            ' also changes what the next request sends.
            Return Me.sessionHeaderValueField
        End Get
        Set
            Me.sessionHeaderValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here omits the header from the envelope entirely rather than sending an empty header
    ''' element.
    ''' </summary>
    Public Property PackageVersionHeaderValue() As PackageVersionHeader
        Get
            Return Me.packageVersionHeaderValueField
        End Get
        Set
            Me.packageVersionHeaderValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The framework serializes whatever object this property returns at the moment each of its
    ''' seven operations builds a request. Assigning a new object between two calls therefore
    ''' affects only the later one.
    ''' </summary>
    Public Property LocaleOptionsValue() As LocaleOptions
        Get
            Return Me.localeOptionsValueField
        End Get
        Set
            Me.localeOptionsValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An Out header: it is never sent, and after each call that may carry it, it holds what
    ''' the answer carried (Nothing when the answer had none).
    ''' </summary>
    Public Property LimitInfoHeaderValue() As LimitInfoHeader
        Get
            ' After an async call, read this inside the XxxCompleted handler. The value is written
            ' when that call's answer is read, not when XxxAsync returns.
            Return Me.limitInfoHeaderValueField
        End Get
        Set
            ' Assigning a value here has no effect on requests, since the header is declared only
            ' in the incoming direction; the next call that lists it replaces whatever was
            ' assigned.
            Me.limitInfoHeaderValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Five operations read this through the attribute string AssignmentRuleHeaderValue, so the
    ''' name and those strings must stay in step.
    ''' </summary>
    Public Property AssignmentRuleHeaderValue() As AssignmentRuleHeader
        Get
            Return Me.assignmentRuleHeaderValueField
        End Get
        Set
            Me.assignmentRuleHeaderValueField = value
        End Set
    End Property
    
    Public Property MruHeaderValue() As MruHeader
        Get
            Return Me.mruHeaderValueField
        End Get
        Set
            Me.mruHeaderValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Field truncation, streaming and debugging are always listed together on the same nine
    ''' operations, so any of them set here affects that whole group of calls and no others.
    ''' </summary>
    Public Property AllowFieldTruncationHeaderValue() As AllowFieldTruncationHeader
        Get
            Return Me.allowFieldTruncationHeaderValueField
        End Get
        Set
            Me.allowFieldTruncationHeaderValueField = value
        End Set
    End Property
    
    Public Property StreamingEnabledHeaderValue() As StreamingEnabledHeader
        Get
            Return Me.streamingEnabledHeaderValueField
        End Get
        Set
            Me.streamingEnabledHeaderValueField = value
        End Set
    End Property
    
    Public Property DebuggingHeaderValue() As DebuggingHeader
        Get
            Return Me.debuggingHeaderValueField
        End Get
        Set
            Me.debuggingHeaderValueField = value
        End Set
    End Property
    
    Public Property EmailHeaderValue() As EmailHeader
        Get
            Return Me.emailHeaderValueField
        End Get
        Set
            Me.emailHeaderValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read by three operations only, so a value set here for an update is also sent by any later
    ''' upsert or performQuickActions on this instance until it is cleared.
    ''' </summary>
    Public Property OwnerChangeOptionsValue() As OwnerChangeOptions
        Get
            Return Me.ownerChangeOptionsValueField
        End Get
        Set
            Me.ownerChangeOptionsValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cleared or not, this affects only delete. A value left set from one delete still goes out
    ''' with every later delete made through this instance.
    ''' </summary>
    Public Property UserTerritoryDeleteHeaderValue() As UserTerritoryDeleteHeader
        Get
            Return Me.userTerritoryDeleteHeaderValueField
        End Get
        Set
            Me.userTerritoryDeleteHeaderValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shared by the three query operations and retrieve. One assignment shapes the first page,
    ''' every queryMore page after it, and any retrieve in between.
    ''' </summary>
    Public Property QueryOptionsValue() As QueryOptions
        Get
            Return Me.queryOptionsValueField
        End Get
        Set
            Me.queryOptionsValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Raised from OnloginOperationCompleted through the SynchronizationContext that was current
    ''' when loginAsync was called. A handler attached from a UI thread therefore runs on that
    ''' thread, while one attached where no context exists runs on a pool thread.
    ''' </summary>
    Public Event loginCompleted As loginCompletedEventHandler
    
    Public Event describeSObjectCompleted As describeSObjectCompletedEventHandler
    
    Public Event describeSObjectsCompleted As describeSObjectsCompletedEventHandler
    
    Public Event describeGlobalCompleted As describeGlobalCompletedEventHandler
    
    Public Event describeDataCategoryGroupsCompleted As describeDataCategoryGroupsCompletedEventHandler
    
    Public Event describeDataCategoryGroupStructuresCompleted As describeDataCategoryGroupStructuresCompletedEventHandler
    
    Public Event describeFlexiPagesCompleted As describeFlexiPagesCompletedEventHandler
    
    Public Event describeAppMenuCompleted As describeAppMenuCompletedEventHandler
    
    Public Event describeGlobalThemeCompleted As describeGlobalThemeCompletedEventHandler
    
    Public Event describeThemeCompleted As describeThemeCompletedEventHandler
    
    Public Event describeLayoutCompleted As describeLayoutCompletedEventHandler
    
    Public Event describeSoftphoneLayoutCompleted As describeSoftphoneLayoutCompletedEventHandler
    
    Public Event describeSearchLayoutsCompleted As describeSearchLayoutsCompletedEventHandler
    
    Public Event describeSearchScopeOrderCompleted As describeSearchScopeOrderCompletedEventHandler
    
    Public Event describeCompactLayoutsCompleted As describeCompactLayoutsCompletedEventHandler
    
    Public Event describeApprovalLayoutCompleted As describeApprovalLayoutCompletedEventHandler
    
    Public Event describeTabsCompleted As describeTabsCompletedEventHandler
    
    Public Event createCompleted As createCompletedEventHandler
    
    Public Event updateCompleted As updateCompletedEventHandler
    
    Public Event upsertCompleted As upsertCompletedEventHandler
    
    Public Event mergeCompleted As mergeCompletedEventHandler
    
    Public Event deleteCompleted As deleteCompletedEventHandler
    
    Public Event undeleteCompleted As undeleteCompletedEventHandler
    
    Public Event emptyRecycleBinCompleted As emptyRecycleBinCompletedEventHandler
    
    Public Event retrieveCompleted As retrieveCompletedEventHandler
    
    Public Event processCompleted As processCompletedEventHandler
    
    Public Event convertLeadCompleted As convertLeadCompletedEventHandler
    
    ''' <summary>
    ''' Its handler receives the framework's AsyncCompletedEventArgs, as OnlogoutOperationCompleted
    ''' shows, because logout has no value to carry back.
    ''' </summary>
    Public Event logoutCompleted As logoutCompletedEventHandler
    
    Public Event invalidateSessionsCompleted As invalidateSessionsCompletedEventHandler
    
    Public Event getDeletedCompleted As getDeletedCompletedEventHandler
    
    Public Event getUpdatedCompleted As getUpdatedCompletedEventHandler
    
    ''' <summary>
    ''' Also raised for calls started before a handler was attached. The completion callback checks
    ''' for handlers only when the answer arrives, not when queryAsync starts.
    ''' </summary>
    Public Event queryCompleted As queryCompletedEventHandler
    
    Public Event queryAllCompleted As queryAllCompletedEventHandler
    
    Public Event queryMoreCompleted As queryMoreCompletedEventHandler
    
    Public Event searchCompleted As searchCompletedEventHandler
    
    Public Event getServerTimestampCompleted As getServerTimestampCompletedEventHandler
    
    Public Event setPasswordCompleted As setPasswordCompletedEventHandler
    
    Public Event resetPasswordCompleted As resetPasswordCompletedEventHandler
    
    Public Event getUserInfoCompleted As getUserInfoCompletedEventHandler
    
    Public Event sendEmailMessageCompleted As sendEmailMessageCompletedEventHandler
    
    Public Event sendEmailCompleted As sendEmailCompletedEventHandler
    
    Public Event performQuickActionsCompleted As performQuickActionsCompletedEventHandler
    
    Public Event describeQuickActionsCompleted As describeQuickActionsCompletedEventHandler
    
    Public Event describeAvailableQuickActionsCompleted As describeAvailableQuickActionsCompletedEventHandler
    
    ''' <summary>
    ''' Handlers stay attached across calls. One added once fires for every later completion of that
    ''' operation, so detach it when a single completion is wanted.
    ''' </summary>
    Public Event retrieveQuickActionTemplatesCompleted As retrieveQuickActionTemplatesCompletedEventHandler
    
    ''' <summary>
    ''' Each operation sends its parameters, in this order, as the children of the element named
    ''' after it, and reads the result element of its Response element. The SoapHeader
    ''' attributes name the XxxValue properties that go out with the call or come back from it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("LoginScopeHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function login(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.XmlElementAttribute("result")> LoginResult
        ' Invoke serializes username and password as the first and second children of a login
        ' element in the enterprise namespace, posts it to Url, and reads the response's result
        ' child into slot 0. Both are strings, so swapping them here would not fail to serialize;
        ' it would send each value under the other's name. A SOAP fault is thrown from here as a
        ' SoapException, and a transport failure as a WebException.
        Dim results() As Object = Me.Invoke("login", New Object() {username, password})
        ' The array has one element because the operation has no out parameters. If the result
        ' element is missing, slot 0 is Nothing, and CType passes that through as a Nothing
        ' LoginResult instead of throwing.
        Return CType(results(0),LoginResult)
    End Function
    
    ''' <summary>
    ''' Starts the call on another thread and returns at once; loginCompleted is raised when
    ''' the answer is in. The same pattern follows for every operation.
    ''' </summary>
    Public Overloads Sub loginAsync(ByVal username As String, ByVal password As String)
        ' Passes Nothing as userState. CancelAsync picks out a pending call by its user state, so
        ' use the three-argument overload with a distinct object when one call must be cancellable
        ' on its own.
        Me.loginAsync(username, password, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is not sent anywhere. It is handed back unchanged in the event arguments, which
    ''' lets one handler tell apart several logins it started.
    ''' </summary>
    Public Overloads Sub loginAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
        ' True only on the first async login made through this instance. After that, the stored
        ' delegate is reused.
        If (Me.loginOperationCompleted Is Nothing) Then
            Me.loginOperationCompleted = AddressOf Me.OnloginOperationCompleted
        End If
        ' Returns once the request is started. Failures of the call do not throw here; they arrive
        ' later in the event arguments' Error. The parameters go into the array in the same order
        ' as in login, so both forms produce the same request body.
        Me.InvokeAsync("login", New Object() {username, password}, Me.loginOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured when loginAsync started. arg is the InvokeCompletedEventArgs
    ''' the framework builds for this call, which is why the cast below is unchecked.
    ''' </summary>
    Private Sub OnloginOperationCompleted(ByVal arg As Object)
        ' Reads the hidden field VB creates behind the loginCompleted event. When no handler is
        ' attached, this skips building the argument object altogether.
        If (Not (Me.loginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied over unchanged. When Error is set
            ' or Cancelled is true the call did not produce an answer, so Results should not be
            ' relied on.
            RaiseEvent loginCompleted(Me, New loginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Besides the body, this call sends the session, package version and locale options headers
    ''' and receives the limit info header. No write or query option set on this instance affects
    ''' it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LocaleOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeSObject(ByVal sObjectType As String) As <System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)> DescribeSObjectResult
        ' sObjectType is a plain String without IsNullable, so Nothing omits the sObjectType child
        ' instead of sending a nil element.
        Dim results() As Object = Me.Invoke("describeSObject", New Object() {sObjectType})
        ' The result is declared nullable, so a result element marked xsi:nil comes back as
        ' Nothing. Callers must test the returned object before using it.
        Return CType(results(0),DescribeSObjectResult)
    End Function
    
    ''' <summary>
    ''' Same as the two-argument form with a Nothing user state, so this call cannot be singled out
    ''' by CancelAsync.
    ''' </summary>
    Public Overloads Sub describeSObjectAsync(ByVal sObjectType As String)
        Me.describeSObjectAsync(sObjectType, Nothing)
    End Sub
    
    Public Overloads Sub describeSObjectAsync(ByVal sObjectType As String, ByVal userState As Object)
        If (Me.describeSObjectOperationCompleted Is Nothing) Then
            Me.describeSObjectOperationCompleted = AddressOf Me.OndescribeSObjectOperationCompleted
        End If
        ' sObjectType goes into the same single-element parameter array the blocking form builds,
        ' so both forms send identical bodies and headers.
        Me.InvokeAsync("describeSObject", New Object() {sObjectType}, Me.describeSObjectOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Identical in shape to OnloginOperationCompleted. Only the event and the argument type
    ''' differ, and each operation has one such private callback.
    ''' </summary>
    Private Sub OndescribeSObjectOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeSObjectCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeSObjectCompleted(Me, New describeSObjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same headers as describeSObject. The request differs only in carrying an array of type names
    ''' instead of one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LocaleOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeSObjects(<System.Xml.Serialization.XmlElementAttribute("sObjectType")> ByVal sObjectType() As String) As <System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)> DescribeSObjectResult()
        ' Each element of sObjectType becomes its own sObjectType child directly under
        ' describeSObjects, with no wrapping element. For example, {"A", "B"} goes out as two
        ' sibling sObjectType elements, and Nothing or an empty array sends none.
        Dim results() As Object = Me.Invoke("describeSObjects", New Object() {sObjectType})
        ' The result children are read into the array in document order. Because result is
        ' nullable, a nil child becomes a Nothing entry at its position: three result elements
        ' with the second nil give a three-element array whose index 1 is Nothing.
        Return CType(results(0),DescribeSObjectResult())
    End Function
    
    Public Overloads Sub describeSObjectsAsync(ByVal sObjectType() As String)
        Me.describeSObjectsAsync(sObjectType, Nothing)
    End Sub
    
    ''' <summary>
    ''' The array reference itself is placed in the parameter array, not a copy. Changing its
    ''' elements while the call is pending may change what is sent.
    ''' </summary>
    Public Overloads Sub describeSObjectsAsync(ByVal sObjectType() As String, ByVal userState As Object)
        If (Me.describeSObjectsOperationCompleted Is Nothing) Then
            Me.describeSObjectsOperationCompleted = AddressOf Me.OndescribeSObjectsOperationCompleted
        End If
        Me.InvokeAsync("describeSObjects", New Object() {sObjectType}, Me.describeSObjectsOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeSObjectsOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeSObjectsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeSObjectsCompleted(Me, New describeSObjectsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only the session and package version headers. LocaleOptionsValue, though sent by
    ''' describeSObject, has no effect here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeGlobal() As <System.Xml.Serialization.XmlElementAttribute("result")> DescribeGlobalResult
        ' New Object(-1) {} has upper bound -1 and so length 0. The describeGlobal element goes
        ' out with no children.
        Dim results() As Object = Me.Invoke("describeGlobal", New Object(-1) {})
        ' The result is a single object, not an array, and its element is not marked nullable.
        Return CType(results(0),DescribeGlobalResult)
    End Function
    
    Public Overloads Sub describeGlobalAsync()
        Me.describeGlobalAsync(Nothing)
    End Sub
    
    Public Overloads Sub describeGlobalAsync(ByVal userState As Object)
        If (Me.describeGlobalOperationCompleted Is Nothing) Then
            Me.describeGlobalOperationCompleted = AddressOf Me.OndescribeGlobalOperationCompleted
        End If
        ' The same empty parameter array goes to InvokeAsync. Only the callback and user state
        ' differ from the blocking path.
        Me.InvokeAsync("describeGlobal", New Object(-1) {}, Me.describeGlobalOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeGlobalOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeGlobalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeGlobalCompleted(Me, New describeGlobalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds LocaleOptionsValue to the headers describeGlobal sends, matching describeSObject and
    ''' describeSObjects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LocaleOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeDataCategoryGroups(<System.Xml.Serialization.XmlElementAttribute("sObjectType")> ByVal sObjectType() As String) As <System.Xml.Serialization.XmlElementAttribute("result")> DescribeDataCategoryGroupResult()
        ' Sends the same repeated sObjectType children as describeSObjects. Its result elements,
        ' however, are not marked nullable, so no entry is expected to be a nil element.
        Dim results() As Object = Me.Invoke("describeDataCategoryGroups", New Object() {sObjectType})
        Return CType(results(0),DescribeDataCategoryGroupResult())
    End Function
    
    Public Overloads Sub describeDataCategoryGroupsAsync(ByVal sObjectType() As String)
        Me.describeDataCategoryGroupsAsync(sObjectType, Nothing)
    End Sub
    
    Public Overloads Sub describeDataCategoryGroupsAsync(ByVal sObjectType() As String, ByVal userState As Object)
        If (Me.describeDataCategoryGroupsOperationCompleted Is Nothing) Then
            Me.describeDataCategoryGroupsOperationCompleted = AddressOf Me.OndescribeDataCategoryGroupsOperationCompleted
        End If
        Me.InvokeAsync("describeDataCategoryGroups", New Object() {sObjectType}, Me.describeDataCategoryGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeDataCategoryGroupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeDataCategoryGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeDataCategoryGroupsCompleted(Me, New describeDataCategoryGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same four headers as describeDataCategoryGroups: session, package version and locale options
    ''' out, limit info back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LocaleOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeDataCategoryGroupStructures(<System.Xml.Serialization.XmlElementAttribute("pairs")> ByVal pairs() As DataCategoryGroupSobjectTypePair, ByVal topCategoriesOnly As Boolean) As <System.Xml.Serialization.XmlElementAttribute("result")> DescribeDataCategoryGroupStructureResult()
        ' The pairs become repeated pairs children, followed by one topCategoriesOnly child. The
        ' serializer maps array slots to parameters by position, so this order must match the
        ' signature. A Boolean is written as true or false, so False still sends an element.
        Dim results() As Object = Me.Invoke("describeDataCategoryGroupStructures", New Object() {pairs, topCategoriesOnly})
        ' Each result element becomes one array entry in document order.
        Return CType(results(0),DescribeDataCategoryGroupStructureResult())
    End Function
    
    Public Overloads Sub describeDataCategoryGroupStructuresAsync(ByVal pairs() As DataCategoryGroupSobjectTypePair, ByVal topCategoriesOnly As Boolean)
        Me.describeDataCategoryGroupStructuresAsync(pairs, topCategoriesOnly, Nothing)
    End Sub
    
    Public Overloads Sub describeDataCategoryGroupStructuresAsync(ByVal pairs() As DataCategoryGroupSobjectTypePair, ByVal topCategoriesOnly As Boolean, ByVal userState As Object)
        If (Me.describeDataCategoryGroupStructuresOperationCompleted Is Nothing) Then
            Me.describeDataCategoryGroupStructuresOperationCompleted = AddressOf Me.OndescribeDataCategoryGroupStructuresOperationCompleted
        End If
        ' topCategoriesOnly is boxed into the array here, so the value sent is the one at the time
        ' of this call. pairs, being an array, travels by reference.
        Me.InvokeAsync("describeDataCategoryGroupStructures", New Object() {pairs, topCategoriesOnly}, Me.describeDataCategoryGroupStructuresOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeDataCategoryGroupStructuresOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeDataCategoryGroupStructuresCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeDataCategoryGroupStructuresCompleted(Me, New describeDataCategoryGroupStructuresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session and package version headers only; locale options are not sent for this call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeFlexiPages(<System.Xml.Serialization.XmlElementAttribute("flexiPages")> ByVal flexiPages() As String) As <System.Xml.Serialization.XmlElementAttribute("result")> DescribeFlexiPageResult()
        ' Each string in flexiPages becomes one flexiPages child. For example, three names give
        ' three sibling elements and an empty array gives none.
        Dim results() As Object = Me.Invoke("describeFlexiPages", New Object() {flexiPages})
        Return CType(results(0),DescribeFlexiPageResult())
    End Function
    
    Public Overloads Sub describeFlexiPagesAsync(ByVal flexiPages() As String)
        Me.describeFlexiPagesAsync(flexiPages, Nothing)
    End Sub
    
    Public Overloads Sub describeFlexiPagesAsync(ByVal flexiPages() As String, ByVal userState As Object)
        If (Me.describeFlexiPagesOperationCompleted Is Nothing) Then
            Me.describeFlexiPagesOperationCompleted = AddressOf Me.OndescribeFlexiPagesOperationCompleted
        End If
        Me.InvokeAsync("describeFlexiPages", New Object() {flexiPages}, Me.describeFlexiPagesOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeFlexiPagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeFlexiPagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeFlexiPagesCompleted(Me, New describeFlexiPagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Headers match describeFlexiPages: session and package version out, limit info back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeAppMenu(ByVal appMenuType As AppMenuType) As <System.Xml.Serialization.XmlArrayAttribute("result", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("appMenuItems", IsNullable:=false)> DescribeAppMenuItem()
        ' appMenuType is an enum and is written as the XML name its type assigns to the chosen
        ' member. An integer cast to the enum that matches no member cannot be serialized, and
        ' Invoke throws.
        Dim results() As Object = Me.Invoke("describeAppMenu", New Object() {appMenuType})
        ' The return uses XmlArray rather than XmlElement: result is one wrapper element whose
        ' appMenuItems children become the entries. A nil wrapper gives Nothing, while a wrapper
        ' with no children gives an empty array, so callers should handle both.
        Return CType(results(0),DescribeAppMenuItem())
    End Function
    
    Public Overloads Sub describeAppMenuAsync(ByVal appMenuType As AppMenuType)
        Me.describeAppMenuAsync(appMenuType, Nothing)
    End Sub
    
    Public Overloads Sub describeAppMenuAsync(ByVal appMenuType As AppMenuType, ByVal userState As Object)
        If (Me.describeAppMenuOperationCompleted Is Nothing) Then
            Me.describeAppMenuOperationCompleted = AddressOf Me.OndescribeAppMenuOperationCompleted
        End If
        ' The enum value is boxed into the parameter array, so changing the caller's variable
        ' after this call does not alter the request.
        Me.InvokeAsync("describeAppMenu", New Object() {appMenuType}, Me.describeAppMenuOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeAppMenuOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeAppMenuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeAppMenuCompleted(Me, New describeAppMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no parameters and sends only the session and package version headers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeGlobalTheme() As <System.Xml.Serialization.XmlElementAttribute("result")> DescribeGlobalTheme
        ' Another zero-length parameter array, so the request element has no children. The answer
        ' is one object whose result element is not marked nullable.
        Dim results() As Object = Me.Invoke("describeGlobalTheme", New Object(-1) {})
        Return CType(results(0),DescribeGlobalTheme)
    End Function
    
    Public Overloads Sub describeGlobalThemeAsync()
        Me.describeGlobalThemeAsync(Nothing)
    End Sub
    
    Public Overloads Sub describeGlobalThemeAsync(ByVal userState As Object)
        If (Me.describeGlobalThemeOperationCompleted Is Nothing) Then
            Me.describeGlobalThemeOperationCompleted = AddressOf Me.OndescribeGlobalThemeOperationCompleted
        End If
        Me.InvokeAsync("describeGlobalTheme", New Object(-1) {}, Me.describeGlobalThemeOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeGlobalThemeOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeGlobalThemeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeGlobalThemeCompleted(Me, New describeGlobalThemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike describeSObject and describeDataCategoryGroups, this call does not send
    ''' LocaleOptionsValue.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeTheme(<System.Xml.Serialization.XmlElementAttribute("sobjectType")> ByVal sobjectType() As String) As <System.Xml.Serialization.XmlArrayAttribute("result"), System.Xml.Serialization.XmlArrayItemAttribute("themeItems", IsNullable:=false)> DescribeThemeItem()
        ' The element name here is sobjectType with a lowercase o, where the other describe calls
        ' use sObjectType. XML names are case-sensitive, so the parameter attribute must keep this
        ' spelling.
        Dim results() As Object = Me.Invoke("describeTheme", New Object() {sobjectType})
        ' As with describeAppMenu, the result is a wrapper whose themeItems children form the
        ' array. Here the wrapper is not marked nullable.
        Return CType(results(0),DescribeThemeItem())
    End Function
    
    Public Overloads Sub describeThemeAsync(ByVal sobjectType() As String)
        Me.describeThemeAsync(sobjectType, Nothing)
    End Sub
    
    Public Overloads Sub describeThemeAsync(ByVal sobjectType() As String, ByVal userState As Object)
        If (Me.describeThemeOperationCompleted Is Nothing) Then
            Me.describeThemeOperationCompleted = AddressOf Me.OndescribeThemeOperationCompleted
        End If
        Me.InvokeAsync("describeTheme", New Object() {sobjectType}, Me.describeThemeOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeThemeOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeThemeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeThemeCompleted(Me, New describeThemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session and package version headers only, the same set describeCompactLayouts and
    ''' describeApprovalLayout send.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeLayout(ByVal sObjectType As String, <System.Xml.Serialization.XmlElementAttribute("recordTypeIds")> ByVal recordTypeIds() As String) As <System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)> DescribeLayoutResult
        ' sObjectType goes first as one child, followed by one recordTypeIds child per entry. For
        ' example, ("X", {"1", "2"}) gives three children in the order sObjectType, recordTypeIds,
        ' recordTypeIds, and Nothing for recordTypeIds sends sObjectType alone.
        Dim results() As Object = Me.Invoke("describeLayout", New Object() {sObjectType, recordTypeIds})
        ' A single nullable result, so a nil answer returns Nothing rather than an empty object.
        Return CType(results(0),DescribeLayoutResult)
    End Function
    
    Public Overloads Sub describeLayoutAsync(ByVal sObjectType As String, ByVal recordTypeIds() As String)
        Me.describeLayoutAsync(sObjectType, recordTypeIds, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both parameters keep their positions in the array. Swapping them would pass an array where a
    ''' string is expected and fail when the request is serialized.
    ''' </summary>
    Public Overloads Sub describeLayoutAsync(ByVal sObjectType As String, ByVal recordTypeIds() As String, ByVal userState As Object)
        If (Me.describeLayoutOperationCompleted Is Nothing) Then
            Me.describeLayoutOperationCompleted = AddressOf Me.OndescribeLayoutOperationCompleted
        End If
        Me.InvokeAsync("describeLayout", New Object() {sObjectType, recordTypeIds}, Me.describeLayoutOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeLayoutOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeLayoutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeLayoutCompleted(Me, New describeLayoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No parameters; the session and package version headers are all that shape the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeSoftphoneLayout() As <System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)> DescribeSoftphoneLayoutResult
        ' The request element has no children. The single result is nullable, so Nothing is a
        ' possible return.
        Dim results() As Object = Me.Invoke("describeSoftphoneLayout", New Object(-1) {})
        Return CType(results(0),DescribeSoftphoneLayoutResult)
    End Function
    
    Public Overloads Sub describeSoftphoneLayoutAsync()
        Me.describeSoftphoneLayoutAsync(Nothing)
    End Sub
    
    Public Overloads Sub describeSoftphoneLayoutAsync(ByVal userState As Object)
        If (Me.describeSoftphoneLayoutOperationCompleted Is Nothing) Then
            Me.describeSoftphoneLayoutOperationCompleted = AddressOf Me.OndescribeSoftphoneLayoutOperationCompleted
        End If
        Me.InvokeAsync("describeSoftphoneLayout", New Object(-1) {}, Me.describeSoftphoneLayoutOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeSoftphoneLayoutOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeSoftphoneLayoutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeSoftphoneLayoutCompleted(Me, New describeSoftphoneLayoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same headers as describeLayout: session and package version out, limit info back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeSearchLayouts(<System.Xml.Serialization.XmlElementAttribute("sObjectType")> ByVal sObjectType() As String) As <System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)> DescribeSearchLayoutResult()
        ' Same request shape as describeSObjects, one sObjectType child per name. The result
        ' entries are nullable, so any entry may be Nothing.
        Dim results() As Object = Me.Invoke("describeSearchLayouts", New Object() {sObjectType})
        Return CType(results(0),DescribeSearchLayoutResult())
    End Function
    
    Public Overloads Sub describeSearchLayoutsAsync(ByVal sObjectType() As String)
        Me.describeSearchLayoutsAsync(sObjectType, Nothing)
    End Sub
    
    Public Overloads Sub describeSearchLayoutsAsync(ByVal sObjectType() As String, ByVal userState As Object)
        If (Me.describeSearchLayoutsOperationCompleted Is Nothing) Then
            Me.describeSearchLayoutsOperationCompleted = AddressOf Me.OndescribeSearchLayoutsOperationCompleted
        End If
        Me.InvokeAsync("describeSearchLayouts", New Object() {sObjectType}, Me.describeSearchLayoutsOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeSearchLayoutsOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeSearchLayoutsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeSearchLayoutsCompleted(Me, New describeSearchLayoutsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No parameters, session and package version headers only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeSearchScopeOrder() As <System.Xml.Serialization.XmlElementAttribute("result")> DescribeSearchScopeOrderResult()
        ' Returns an array even though nothing is sent. Repeated result elements make up the
        ' entries in document order.
        Dim results() As Object = Me.Invoke("describeSearchScopeOrder", New Object(-1) {})
        Return CType(results(0),DescribeSearchScopeOrderResult())
    End Function
    
    Public Overloads Sub describeSearchScopeOrderAsync()
        Me.describeSearchScopeOrderAsync(Nothing)
    End Sub
    
    Public Overloads Sub describeSearchScopeOrderAsync(ByVal userState As Object)
        If (Me.describeSearchScopeOrderOperationCompleted Is Nothing) Then
            Me.describeSearchScopeOrderOperationCompleted = AddressOf Me.OndescribeSearchScopeOrderOperationCompleted
        End If
        Me.InvokeAsync("describeSearchScopeOrder", New Object(-1) {}, Me.describeSearchScopeOrderOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeSearchScopeOrderOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeSearchScopeOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeSearchScopeOrderCompleted(Me, New describeSearchScopeOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same headers as describeLayout, with the same pair of parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeCompactLayouts(ByVal sObjectType As String, <System.Xml.Serialization.XmlElementAttribute("recordTypeIds")> ByVal recordTypeIds() As String) As <System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)> DescribeCompactLayoutsResult
        ' sObjectType first, then one recordTypeIds child per entry, exactly as describeLayout
        ' builds it.
        Dim results() As Object = Me.Invoke("describeCompactLayouts", New Object() {sObjectType, recordTypeIds})
        Return CType(results(0),DescribeCompactLayoutsResult)
    End Function
    
    Public Overloads Sub describeCompactLayoutsAsync(ByVal sObjectType As String, ByVal recordTypeIds() As String)
        Me.describeCompactLayoutsAsync(sObjectType, recordTypeIds, Nothing)
    End Sub
    
    Public Overloads Sub describeCompactLayoutsAsync(ByVal sObjectType As String, ByVal recordTypeIds() As String, ByVal userState As Object)
        If (Me.describeCompactLayoutsOperationCompleted Is Nothing) Then
            Me.describeCompactLayoutsOperationCompleted = AddressOf Me.OndescribeCompactLayoutsOperationCompleted
        End If
        Me.InvokeAsync("describeCompactLayouts", New Object() {sObjectType, recordTypeIds}, Me.describeCompactLayoutsOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeCompactLayoutsOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeCompactLayoutsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeCompactLayoutsCompleted(Me, New describeCompactLayoutsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session and package version headers only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeApprovalLayout(ByVal sObjectType As String, <System.Xml.Serialization.XmlElementAttribute("approvalProcessNames")> ByVal approvalProcessNames() As String) As <System.Xml.Serialization.XmlArrayAttribute("result", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("approvalLayouts", IsNullable:=false)> DescribeApprovalLayout()
        ' sObjectType goes as one child, followed by one approvalProcessNames child per name in
        ' the array's order.
        Dim results() As Object = Me.Invoke("describeApprovalLayout", New Object() {sObjectType, approvalProcessNames})
        ' The result is a nullable wrapper whose approvalLayouts children form the array. A nil
        ' wrapper gives Nothing; an empty wrapper gives an empty array.
        Return CType(results(0),DescribeApprovalLayout())
    End Function
    
    Public Overloads Sub describeApprovalLayoutAsync(ByVal sObjectType As String, ByVal approvalProcessNames() As String)
        Me.describeApprovalLayoutAsync(sObjectType, approvalProcessNames, Nothing)
    End Sub
    
    Public Overloads Sub describeApprovalLayoutAsync(ByVal sObjectType As String, ByVal approvalProcessNames() As String, ByVal userState As Object)
        If (Me.describeApprovalLayoutOperationCompleted Is Nothing) Then
            Me.describeApprovalLayoutOperationCompleted = AddressOf Me.OndescribeApprovalLayoutOperationCompleted
        End If
        Me.InvokeAsync("describeApprovalLayout", New Object() {sObjectType, approvalProcessNames}, Me.describeApprovalLayoutOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeApprovalLayoutOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeApprovalLayoutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeApprovalLayoutCompleted(Me, New describeApprovalLayoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No parameters; session and package version headers only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeTabs() As <System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)> DescribeTabSetResult()
        ' An empty request body. The entries come from repeated nullable result elements, so any
        ' of them may be Nothing.
        Dim results() As Object = Me.Invoke("describeTabs", New Object(-1) {})
        Return CType(results(0),DescribeTabSetResult())
    End Function
    
    Public Overloads Sub describeTabsAsync()
        Me.describeTabsAsync(Nothing)
    End Sub
    
    Public Overloads Sub describeTabsAsync(ByVal userState As Object)
        If (Me.describeTabsOperationCompleted Is Nothing) Then
            Me.describeTabsOperationCompleted = AddressOf Me.OndescribeTabsOperationCompleted
        End If
        Me.InvokeAsync("describeTabs", New Object(-1) {}, Me.describeTabsOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeTabsOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeTabsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeTabsCompleted(Me, New describeTabsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the widest outgoing set seen so far: session, assignment rule, MRU, field truncation,
    ''' streaming, debugging, package version and email headers, with limit info coming back. Of the
    ''' write headers it lacks only OwnerChangeOptionsValue.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AssignmentRuleHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("MruHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AllowFieldTruncationHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("StreamingEnabledHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("DebuggingHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("EmailHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function create(<System.Xml.Serialization.XmlElementAttribute("sObjects")> ByVal sObjects() As sObject) As <System.Xml.Serialization.XmlElementAttribute("result")> SaveResult()
        ' Each sObject becomes one sObjects child. The serializer writes the runtime type of each
        ' element, so any class derived from sObject must be known to the serializer for its
        ' fields to go out; an unknown derived type makes Invoke throw.
        Dim results() As Object = Me.Invoke("create", New Object() {sObjects})
        ' The results are read from repeated result elements in the order they appear. When the
        ' answer lists one result per record sent, index i of the returned array corresponds to
        ' index i of sObjects.
        Return CType(results(0),SaveResult())
    End Function
    
    Public Overloads Sub createAsync(ByVal sObjects() As sObject)
        Me.createAsync(sObjects, Nothing)
    End Sub
    
    Public Overloads Sub createAsync(ByVal sObjects() As sObject, ByVal userState As Object)
        If (Me.createOperationCompleted Is Nothing) Then
            Me.createOperationCompleted = AddressOf Me.OncreateOperationCompleted
        End If
        ' All header properties are read when the request is built on the async path. Changing
        ' them right after this call returns may therefore affect this request as well as later
        ' ones.
        Me.InvokeAsync("create", New Object() {sObjects}, Me.createOperationCompleted, userState)
    End Sub
    
    Private Sub OncreateOperationCompleted(ByVal arg As Object)
        If (Not (Me.createCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent createCompleted(Me, New createCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Differs from create only by also sending OwnerChangeOptionsValue. The body has the same
    ''' repeated sObjects children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AssignmentRuleHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("MruHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AllowFieldTruncationHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("StreamingEnabledHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("DebuggingHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("EmailHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("OwnerChangeOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function update(<System.Xml.Serialization.XmlElementAttribute("sObjects")> ByVal sObjects() As sObject) As <System.Xml.Serialization.XmlElementAttribute("result")> SaveResult()
        ' Same body shape as create: one sObjects child per element, each written with its runtime
        ' type.
        Dim results() As Object = Me.Invoke("update", New Object() {sObjects})
        Return CType(results(0),SaveResult())
    End Function
    
    Public Overloads Sub updateAsync(ByVal sObjects() As sObject)
        Me.updateAsync(sObjects, Nothing)
    End Sub
    
    Public Overloads Sub updateAsync(ByVal sObjects() As sObject, ByVal userState As Object)
        If (Me.updateOperationCompleted Is Nothing) Then
            Me.updateOperationCompleted = AddressOf Me.OnupdateOperationCompleted
        End If
        Me.InvokeAsync("update", New Object() {sObjects}, Me.updateOperationCompleted, userState)
    End Sub
    
    Private Sub OnupdateOperationCompleted(ByVal arg As Object)
        If (Not (Me.updateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent updateCompleted(Me, New updateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Carries the same header set as update, owner-change options included.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AssignmentRuleHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("MruHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AllowFieldTruncationHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("StreamingEnabledHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("DebuggingHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("EmailHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("OwnerChangeOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function upsert(ByVal externalIDFieldName As String, <System.Xml.Serialization.XmlElementAttribute("sObjects")> ByVal sObjects() As sObject) As <System.Xml.Serialization.XmlElementAttribute("result")> UpsertResult()
        ' externalIDFieldName is written first and the sObjects children follow, matching the
        ' parameter order. Swapping the two slots would put a string where sObjects are expected
        ' and fail to serialize.
        Dim results() As Object = Me.Invoke("upsert", New Object() {externalIDFieldName, sObjects})
        ' Returns UpsertResult entries rather than SaveResult, read from repeated result elements
        ' in document order.
        Return CType(results(0),UpsertResult())
    End Function
    
    Public Overloads Sub upsertAsync(ByVal externalIDFieldName As String, ByVal sObjects() As sObject)
        Me.upsertAsync(externalIDFieldName, sObjects, Nothing)
    End Sub
    
    Public Overloads Sub upsertAsync(ByVal externalIDFieldName As String, ByVal sObjects() As sObject, ByVal userState As Object)
        If (Me.upsertOperationCompleted Is Nothing) Then
            Me.upsertOperationCompleted = AddressOf Me.OnupsertOperationCompleted
        End If
        ' The field name is boxed and the array is passed by reference, so later changes to the
        ' array's elements before the request is written can reach the wire.
        Me.InvokeAsync("upsert", New Object() {externalIDFieldName, sObjects}, Me.upsertOperationCompleted, userState)
    End Sub
    
    Private Sub OnupsertOperationCompleted(ByVal arg As Object)
        If (Not (Me.upsertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent upsertCompleted(Me, New upsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses create's header set, without OwnerChangeOptionsValue.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AssignmentRuleHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("MruHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AllowFieldTruncationHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("StreamingEnabledHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("DebuggingHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("EmailHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function merge(<System.Xml.Serialization.XmlElementAttribute("request")> ByVal request() As MergeRequest) As <System.Xml.Serialization.XmlElementAttribute("result")> MergeResult()
        ' Each MergeRequest becomes one request child; an empty array sends a merge element with
        ' no children.
        Dim results() As Object = Me.Invoke("merge", New Object() {request})
        Return CType(results(0),MergeResult())
    End Function
    
    Public Overloads Sub mergeAsync(ByVal request() As MergeRequest)
        Me.mergeAsync(request, Nothing)
    End Sub
    
    Public Overloads Sub mergeAsync(ByVal request() As MergeRequest, ByVal userState As Object)
        If (Me.mergeOperationCompleted Is Nothing) Then
            Me.mergeOperationCompleted = AddressOf Me.OnmergeOperationCompleted
        End If
        Me.InvokeAsync("merge", New Object() {request}, Me.mergeOperationCompleted, userState)
    End Sub
    
    Private Sub OnmergeOperationCompleted(ByVal arg As Object)
        If (Not (Me.mergeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mergeCompleted(Me, New mergeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header set differs from the other writes: it adds UserTerritoryDeleteHeaderValue and
    ''' keeps the email, truncation, streaming and debugging headers, but sends neither the
    ''' assignment rule nor the MRU header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("UserTerritoryDeleteHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("EmailHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AllowFieldTruncationHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("StreamingEnabledHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("DebuggingHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function delete(<System.Xml.Serialization.XmlElementAttribute("ids")> ByVal ids() As String) As <System.Xml.Serialization.XmlElementAttribute("result")> DeleteResult()
        ' Each id becomes its own ids child. With an empty array, the delete element goes out with
        ' no children.
        Dim results() As Object = Me.Invoke("delete", New Object() {ids})
        Return CType(results(0),DeleteResult())
    End Function
    
    Public Overloads Sub deleteAsync(ByVal ids() As String)
        Me.deleteAsync(ids, Nothing)
    End Sub
    
    Public Overloads Sub deleteAsync(ByVal ids() As String, ByVal userState As Object)
        If (Me.deleteOperationCompleted Is Nothing) Then
            Me.deleteOperationCompleted = AddressOf Me.OndeleteOperationCompleted
        End If
        ' ids is passed by reference, as in the blocking form, so the array should not be changed
        ' until the completion event fires.
        Me.InvokeAsync("delete", New Object() {ids}, Me.deleteOperationCompleted, userState)
    End Sub
    
    Private Sub OndeleteOperationCompleted(ByVal arg As Object)
        If (Not (Me.deleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent deleteCompleted(Me, New deleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends neither EmailHeaderValue nor UserTerritoryDeleteHeaderValue, unlike delete, though the
    ''' body has the same repeated ids.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AllowFieldTruncationHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("StreamingEnabledHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("DebuggingHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function undelete(<System.Xml.Serialization.XmlElementAttribute("ids")> ByVal ids() As String) As <System.Xml.Serialization.XmlElementAttribute("result")> UndeleteResult()
        ' One ids child per entry. The answer's result elements become UndeleteResult entries in
        ' document order.
        Dim results() As Object = Me.Invoke("undelete", New Object() {ids})
        Return CType(results(0),UndeleteResult())
    End Function
    
    Public Overloads Sub undeleteAsync(ByVal ids() As String)
        Me.undeleteAsync(ids, Nothing)
    End Sub
    
    Public Overloads Sub undeleteAsync(ByVal ids() As String, ByVal userState As Object)
        If (Me.undeleteOperationCompleted Is Nothing) Then
            Me.undeleteOperationCompleted = AddressOf Me.OnundeleteOperationCompleted
        End If
        Me.InvokeAsync("undelete", New Object() {ids}, Me.undeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnundeleteOperationCompleted(ByVal arg As Object)
        If (Not (Me.undeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent undeleteCompleted(Me, New undeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the session header goes out. The package version and write headers set on this instance
    ''' have no effect here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function emptyRecycleBin(<System.Xml.Serialization.XmlElementAttribute("ids")> ByVal ids() As String) As <System.Xml.Serialization.XmlElementAttribute("result")> EmptyRecycleBinResult()
        ' One ids child per entry, read back as EmptyRecycleBinResult entries in document order.
        Dim results() As Object = Me.Invoke("emptyRecycleBin", New Object() {ids})
        Return CType(results(0),EmptyRecycleBinResult())
    End Function
    
    Public Overloads Sub emptyRecycleBinAsync(ByVal ids() As String)
        Me.emptyRecycleBinAsync(ids, Nothing)
    End Sub
    
    Public Overloads Sub emptyRecycleBinAsync(ByVal ids() As String, ByVal userState As Object)
        If (Me.emptyRecycleBinOperationCompleted Is Nothing) Then
            Me.emptyRecycleBinOperationCompleted = AddressOf Me.OnemptyRecycleBinOperationCompleted
        End If
        Me.InvokeAsync("emptyRecycleBin", New Object() {ids}, Me.emptyRecycleBinOperationCompleted, userState)
    End Sub
    
    Private Sub OnemptyRecycleBinOperationCompleted(ByVal arg As Object)
        If (Not (Me.emptyRecycleBinCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent emptyRecycleBinCompleted(Me, New emptyRecycleBinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the session, query options, MRU and package version headers: the same set as query.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("QueryOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("MruHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function retrieve(ByVal fieldList As String, ByVal sObjectType As String, <System.Xml.Serialization.XmlElementAttribute("ids")> ByVal ids() As String) As <System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)> sObject()
        ' fieldList and sObjectType are single strings sent before the repeated ids children, and
        ' that order must match the signature. A Nothing fieldList drops its child entirely.
        Dim results() As Object = Me.Invoke("retrieve", New Object() {fieldList, sObjectType, ids})
        ' Each result element maps to one sObject entry, and a nil element becomes a Nothing
        ' entry. The serializer picks each entry's class from the type the answer names, so
        ' callers cast each entry to the type they expect.
        Return CType(results(0),sObject())
    End Function
    
    Public Overloads Sub retrieveAsync(ByVal fieldList As String, ByVal sObjectType As String, ByVal ids() As String)
        Me.retrieveAsync(fieldList, sObjectType, ids, Nothing)
    End Sub
    
    Public Overloads Sub retrieveAsync(ByVal fieldList As String, ByVal sObjectType As String, ByVal ids() As String, ByVal userState As Object)
        If (Me.retrieveOperationCompleted Is Nothing) Then
            Me.retrieveOperationCompleted = AddressOf Me.OnretrieveOperationCompleted
        End If
        ' The two strings are placed in the array before ids, the same order the blocking form
        ' uses.
        Me.InvokeAsync("retrieve", New Object() {fieldList, sObjectType, ids}, Me.retrieveOperationCompleted, userState)
    End Sub
    
    Private Sub OnretrieveOperationCompleted(ByVal arg As Object)
        If (Not (Me.retrieveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent retrieveCompleted(Me, New retrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same header set as undelete: session, field truncation, streaming, debugging and package
    ''' version out, limit info back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AllowFieldTruncationHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("StreamingEnabledHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("DebuggingHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function process(<System.Xml.Serialization.XmlElementAttribute("actions")> ByVal actions() As ProcessRequest) As <System.Xml.Serialization.XmlElementAttribute("result")> ProcessResult()
        ' Each ProcessRequest becomes one actions child. The results come back as ProcessResult
        ' entries in document order.
        Dim results() As Object = Me.Invoke("process", New Object() {actions})
        Return CType(results(0),ProcessResult())
    End Function
    
    Public Overloads Sub processAsync(ByVal actions() As ProcessRequest)
        Me.processAsync(actions, Nothing)
    End Sub
    
    Public Overloads Sub processAsync(ByVal actions() As ProcessRequest, ByVal userState As Object)
        If (Me.processOperationCompleted Is Nothing) Then
            Me.processOperationCompleted = AddressOf Me.OnprocessOperationCompleted
        End If
        Me.InvokeAsync("process", New Object() {actions}, Me.processOperationCompleted, userState)
    End Sub
    
    Private Sub OnprocessOperationCompleted(ByVal arg As Object)
        If (Not (Me.processCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent processCompleted(Me, New processCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same header set as process.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AllowFieldTruncationHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("StreamingEnabledHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("DebuggingHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function convertLead(<System.Xml.Serialization.XmlElementAttribute("leadConverts")> ByVal leadConverts() As LeadConvert) As <System.Xml.Serialization.XmlElementAttribute("result")> LeadConvertResult()
        ' Each LeadConvert becomes one leadConverts child. The answer is read as LeadConvertResult
        ' entries.
        Dim results() As Object = Me.Invoke("convertLead", New Object() {leadConverts})
        Return CType(results(0),LeadConvertResult())
    End Function
    
    Public Overloads Sub convertLeadAsync(ByVal leadConverts() As LeadConvert)
        Me.convertLeadAsync(leadConverts, Nothing)
    End Sub
    
    Public Overloads Sub convertLeadAsync(ByVal leadConverts() As LeadConvert, ByVal userState As Object)
        If (Me.convertLeadOperationCompleted Is Nothing) Then
            Me.convertLeadOperationCompleted = AddressOf Me.OnconvertLeadOperationCompleted
        End If
        Me.InvokeAsync("convertLead", New Object() {leadConverts}, Me.convertLeadOperationCompleted, userState)
    End Sub
    
    Private Sub OnconvertLeadOperationCompleted(ByVal arg As Object)
        If (Not (Me.convertLeadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent convertLeadCompleted(Me, New convertLeadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the session header goes out, so this ends whatever session SessionHeaderValue holds at
    ''' the time of the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub logout()
        ' The array Invoke returns is discarded because there is no result to read. A fault still
        ' throws from here.
        Me.Invoke("logout", New Object(-1) {})
    End Sub
    
    Public Overloads Sub logoutAsync()
        Me.logoutAsync(Nothing)
    End Sub
    
    Public Overloads Sub logoutAsync(ByVal userState As Object)
        If (Me.logoutOperationCompleted Is Nothing) Then
            Me.logoutOperationCompleted = AddressOf Me.OnlogoutOperationCompleted
        End If
        ' Uses an empty parameter array, like the blocking form. The completion callback is the
        ' only one that passes no Results along.
        Me.InvokeAsync("logout", New Object(-1) {}, Me.logoutOperationCompleted, userState)
    End Sub
    
    Private Sub OnlogoutOperationCompleted(ByVal arg As Object)
        If (Not (Me.logoutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the framework's AsyncCompletedEventArgs without Results, so handlers learn
            ' only of failure, cancellation and the user state.
            RaiseEvent logoutCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session header out and limit info back; no other header affects this call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function invalidateSessions(<System.Xml.Serialization.XmlElementAttribute("sessionIds")> ByVal sessionIds() As String) As <System.Xml.Serialization.XmlElementAttribute("result")> InvalidateSessionsResult()
        ' Each id becomes one sessionIds child; an empty array sends none.
        Dim results() As Object = Me.Invoke("invalidateSessions", New Object() {sessionIds})
        Return CType(results(0),InvalidateSessionsResult())
    End Function
    
    Public Overloads Sub invalidateSessionsAsync(ByVal sessionIds() As String)
        Me.invalidateSessionsAsync(sessionIds, Nothing)
    End Sub
    
    Public Overloads Sub invalidateSessionsAsync(ByVal sessionIds() As String, ByVal userState As Object)
        If (Me.invalidateSessionsOperationCompleted Is Nothing) Then
            Me.invalidateSessionsOperationCompleted = AddressOf Me.OninvalidateSessionsOperationCompleted
        End If
        Me.InvokeAsync("invalidateSessions", New Object() {sessionIds}, Me.invalidateSessionsOperationCompleted, userState)
    End Sub
    
    Private Sub OninvalidateSessionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.invalidateSessionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent invalidateSessionsCompleted(Me, New invalidateSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the session header goes out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getDeleted(ByVal sObjectType As String, ByVal startDate As Date, ByVal endDate As Date) As <System.Xml.Serialization.XmlElementAttribute("result")> GetDeletedResult
        ' startDate and endDate are Date values written as xs:dateTime. Their DateTimeKind affects
        ' the offset written, so give both bounds the same kind. Date cannot be Nothing, so both
        ' elements are always present: an unassigned Date variable holds Date.MinValue and is sent
        ' as that.
        Dim results() As Object = Me.Invoke("getDeleted", New Object() {sObjectType, startDate, endDate})
        ' The answer is a single GetDeletedResult object, not an array.
        Return CType(results(0),GetDeletedResult)
    End Function
    
    Public Overloads Sub getDeletedAsync(ByVal sObjectType As String, ByVal startDate As Date, ByVal endDate As Date)
        Me.getDeletedAsync(sObjectType, startDate, endDate, Nothing)
    End Sub
    
    Public Overloads Sub getDeletedAsync(ByVal sObjectType As String, ByVal startDate As Date, ByVal endDate As Date, ByVal userState As Object)
        If (Me.getDeletedOperationCompleted Is Nothing) Then
            Me.getDeletedOperationCompleted = AddressOf Me.OngetDeletedOperationCompleted
        End If
        ' Both dates are value types boxed into the array here, so changing the caller's variables
        ' after this call does not alter the request.
        Me.InvokeAsync("getDeleted", New Object() {sObjectType, startDate, endDate}, Me.getDeletedOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDeletedOperationCompleted(ByVal arg As Object)
        If (Not (Me.getDeletedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getDeletedCompleted(Me, New getDeletedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same headers and the same sObjectType, startDate, endDate body as getDeleted.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getUpdated(ByVal sObjectType As String, ByVal startDate As Date, ByVal endDate As Date) As <System.Xml.Serialization.XmlElementAttribute("result")> GetUpdatedResult
        ' Parameter order matters as in getDeleted. Both bounds are Dates, so swapping them would
        ' still serialize but would send each under the other's name.
        Dim results() As Object = Me.Invoke("getUpdated", New Object() {sObjectType, startDate, endDate})
        Return CType(results(0),GetUpdatedResult)
    End Function
    
    Public Overloads Sub getUpdatedAsync(ByVal sObjectType As String, ByVal startDate As Date, ByVal endDate As Date)
        Me.getUpdatedAsync(sObjectType, startDate, endDate, Nothing)
    End Sub
    
    Public Overloads Sub getUpdatedAsync(ByVal sObjectType As String, ByVal startDate As Date, ByVal endDate As Date, ByVal userState As Object)
        If (Me.getUpdatedOperationCompleted Is Nothing) Then
            Me.getUpdatedOperationCompleted = AddressOf Me.OngetUpdatedOperationCompleted
        End If
        Me.InvokeAsync("getUpdated", New Object() {sObjectType, startDate, endDate}, Me.getUpdatedOperationCompleted, userState)
    End Sub
    
    Private Sub OngetUpdatedOperationCompleted(ByVal arg As Object)
        If (Not (Me.getUpdatedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getUpdatedCompleted(Me, New getUpdatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends query options and the MRU header with the session and package version. queryAll and
    ''' queryMore send the query options but neither of the other two.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("QueryOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("MruHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function query(ByVal queryString As String) As <System.Xml.Serialization.XmlElementAttribute("result")> QueryResult
        ' The whole query text goes as one queryString child. A Nothing string omits it, because
        ' the parameter is not marked nullable.
        Dim results() As Object = Me.Invoke("query", New Object() {queryString})
        ' query, queryAll and queryMore all return QueryResult, so one loop can handle the first
        ' page and every later page with the same code.
        Return CType(results(0),QueryResult)
    End Function
    
    Public Overloads Sub queryAsync(ByVal queryString As String)
        Me.queryAsync(queryString, Nothing)
    End Sub
    
    Public Overloads Sub queryAsync(ByVal queryString As String, ByVal userState As Object)
        If (Me.queryOperationCompleted Is Nothing) Then
            Me.queryOperationCompleted = AddressOf Me.OnqueryOperationCompleted
        End If
        ' Uses its own callback field, so queryAsync, queryAllAsync and queryMoreAsync calls
        ' pending at once each raise their own event.
        Me.InvokeAsync("query", New Object() {queryString}, Me.queryOperationCompleted, userState)
    End Sub
    
    Private Sub OnqueryOperationCompleted(ByVal arg As Object)
        If (Not (Me.queryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent queryCompleted(Me, New queryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session and query options only; no package version or MRU header goes out with this call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("QueryOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function queryAll(ByVal queryString As String) As <System.Xml.Serialization.XmlElementAttribute("result")> QueryResult
        ' Same body as query, one queryString child, and the same QueryResult type back.
        Dim results() As Object = Me.Invoke("queryAll", New Object() {queryString})
        Return CType(results(0),QueryResult)
    End Function
    
    Public Overloads Sub queryAllAsync(ByVal queryString As String)
        Me.queryAllAsync(queryString, Nothing)
    End Sub
    
    Public Overloads Sub queryAllAsync(ByVal queryString As String, ByVal userState As Object)
        If (Me.queryAllOperationCompleted Is Nothing) Then
            Me.queryAllOperationCompleted = AddressOf Me.OnqueryAllOperationCompleted
        End If
        Me.InvokeAsync("queryAll", New Object() {queryString}, Me.queryAllOperationCompleted, userState)
    End Sub
    
    Private Sub OnqueryAllOperationCompleted(ByVal arg As Object)
        If (Not (Me.queryAllCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent queryAllCompleted(Me, New queryAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Headers match queryAll: session and query options out, limit info back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("QueryOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function queryMore(ByVal queryLocator As String) As <System.Xml.Serialization.XmlElementAttribute("result")> QueryResult
        ' Sends a locator string instead of query text, as its only queryLocator child.
        Dim results() As Object = Me.Invoke("queryMore", New Object() {queryLocator})
        ' The page comes back as the same QueryResult type query returns, so the next locator can
        ' be taken from it in the same way.
        Return CType(results(0),QueryResult)
    End Function
    
    Public Overloads Sub queryMoreAsync(ByVal queryLocator As String)
        Me.queryMoreAsync(queryLocator, Nothing)
    End Sub
    
    Public Overloads Sub queryMoreAsync(ByVal queryLocator As String, ByVal userState As Object)
        If (Me.queryMoreOperationCompleted Is Nothing) Then
            Me.queryMoreOperationCompleted = AddressOf Me.OnqueryMoreOperationCompleted
        End If
        ' Each page request is a separate async call with its own completion. Starting the next
        ' page from inside the queryMoreCompleted handler keeps the pages in order.
        Me.InvokeAsync("queryMore", New Object() {queryLocator}, Me.queryMoreOperationCompleted, userState)
    End Sub
    
    Private Sub OnqueryMoreOperationCompleted(ByVal arg As Object)
        If (Not (Me.queryMoreCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent queryMoreCompleted(Me, New queryMoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session and package version headers; QueryOptionsValue has no effect on this call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function search(ByVal searchString As String) As <System.Xml.Serialization.XmlElementAttribute("result")> SearchResult
        ' The search text goes as one searchString child, and the answer is one SearchResult
        ' object.
        Dim results() As Object = Me.Invoke("search", New Object() {searchString})
        Return CType(results(0),SearchResult)
    End Function
    
    Public Overloads Sub searchAsync(ByVal searchString As String)
        Me.searchAsync(searchString, Nothing)
    End Sub
    
    Public Overloads Sub searchAsync(ByVal searchString As String, ByVal userState As Object)
        If (Me.searchOperationCompleted Is Nothing) Then
            Me.searchOperationCompleted = AddressOf Me.OnsearchOperationCompleted
        End If
        Me.InvokeAsync("search", New Object() {searchString}, Me.searchOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchOperationCompleted(ByVal arg As Object)
        If (Not (Me.searchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent searchCompleted(Me, New searchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session header only, with an empty body, and one GetServerTimestampResult back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getServerTimestamp() As <System.Xml.Serialization.XmlElementAttribute("result")> GetServerTimestampResult
        Dim results() As Object = Me.Invoke("getServerTimestamp", New Object(-1) {})
        Return CType(results(0),GetServerTimestampResult)
    End Function
    
    Public Overloads Sub getServerTimestampAsync()
        Me.getServerTimestampAsync(Nothing)
    End Sub
    
    Public Overloads Sub getServerTimestampAsync(ByVal userState As Object)
        If (Me.getServerTimestampOperationCompleted Is Nothing) Then
            Me.getServerTimestampOperationCompleted = AddressOf Me.OngetServerTimestampOperationCompleted
        End If
        Me.InvokeAsync("getServerTimestamp", New Object(-1) {}, Me.getServerTimestampOperationCompleted, userState)
    End Sub
    
    Private Sub OngetServerTimestampOperationCompleted(ByVal arg As Object)
        If (Not (Me.getServerTimestampCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getServerTimestampCompleted(Me, New getServerTimestampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session header only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function setPassword(ByVal userId As String, ByVal password As String) As <System.Xml.Serialization.XmlElementAttribute("result")> SetPasswordResult
        ' userId then password as two children. Both are strings, so a swap here would still
        ' serialize and would send each value under the other's name.
        Dim results() As Object = Me.Invoke("setPassword", New Object() {userId, password})
        Return CType(results(0),SetPasswordResult)
    End Function
    
    Public Overloads Sub setPasswordAsync(ByVal userId As String, ByVal password As String)
        Me.setPasswordAsync(userId, password, Nothing)
    End Sub
    
    Public Overloads Sub setPasswordAsync(ByVal userId As String, ByVal password As String, ByVal userState As Object)
        If (Me.setPasswordOperationCompleted Is Nothing) Then
            Me.setPasswordOperationCompleted = AddressOf Me.OnsetPasswordOperationCompleted
        End If
        Me.InvokeAsync("setPassword", New Object() {userId, password}, Me.setPasswordOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.setPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent setPasswordCompleted(Me, New setPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation outside the record writes that sends EmailHeaderValue.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("EmailHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function resetPassword(ByVal userId As String) As <System.Xml.Serialization.XmlElementAttribute("result")> ResetPasswordResult
        ' One userId child; the answer is a single ResetPasswordResult.
        Dim results() As Object = Me.Invoke("resetPassword", New Object() {userId})
        Return CType(results(0),ResetPasswordResult)
    End Function
    
    Public Overloads Sub resetPasswordAsync(ByVal userId As String)
        Me.resetPasswordAsync(userId, Nothing)
    End Sub
    
    Public Overloads Sub resetPasswordAsync(ByVal userId As String, ByVal userState As Object)
        If (Me.resetPasswordOperationCompleted Is Nothing) Then
            Me.resetPasswordOperationCompleted = AddressOf Me.OnresetPasswordOperationCompleted
        End If
        Me.InvokeAsync("resetPassword", New Object() {userId}, Me.resetPasswordOperationCompleted, userState)
    End Sub
    
    Private Sub OnresetPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.resetPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent resetPasswordCompleted(Me, New resetPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session header only, and no parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getUserInfo() As <System.Xml.Serialization.XmlElementAttribute("result")> GetUserInfoResult
        ' An empty body; the answer is cast to GetUserInfoResult.
        Dim results() As Object = Me.Invoke("getUserInfo", New Object(-1) {})
        Return CType(results(0),GetUserInfoResult)
    End Function
    
    Public Overloads Sub getUserInfoAsync()
        Me.getUserInfoAsync(Nothing)
    End Sub
    
    Public Overloads Sub getUserInfoAsync(ByVal userState As Object)
        If (Me.getUserInfoOperationCompleted Is Nothing) Then
            Me.getUserInfoOperationCompleted = AddressOf Me.OngetUserInfoOperationCompleted
        End If
        Me.InvokeAsync("getUserInfo", New Object(-1) {}, Me.getUserInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OngetUserInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.getUserInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getUserInfoCompleted(Me, New getUserInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session header only. Unlike create or delete, it does not send EmailHeaderValue.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function sendEmailMessage(<System.Xml.Serialization.XmlElementAttribute("ids")> ByVal ids() As String) As <System.Xml.Serialization.XmlElementAttribute("result")> SendEmailResult()
        ' Each id becomes one ids child, and the answer is read as SendEmailResult entries in
        ' document order.
        Dim results() As Object = Me.Invoke("sendEmailMessage", New Object() {ids})
        Return CType(results(0),SendEmailResult())
    End Function
    
    Public Overloads Sub sendEmailMessageAsync(ByVal ids() As String)
        Me.sendEmailMessageAsync(ids, Nothing)
    End Sub
    
    Public Overloads Sub sendEmailMessageAsync(ByVal ids() As String, ByVal userState As Object)
        If (Me.sendEmailMessageOperationCompleted Is Nothing) Then
            Me.sendEmailMessageOperationCompleted = AddressOf Me.OnsendEmailMessageOperationCompleted
        End If
        Me.InvokeAsync("sendEmailMessage", New Object() {ids}, Me.sendEmailMessageOperationCompleted, userState)
    End Sub
    
    Private Sub OnsendEmailMessageOperationCompleted(ByVal arg As Object)
        If (Not (Me.sendEmailMessageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent sendEmailMessageCompleted(Me, New sendEmailMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Session header only, the same as sendEmailMessage.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function sendEmail(<System.Xml.Serialization.XmlElementAttribute("messages")> ByVal messages() As Email) As <System.Xml.Serialization.XmlElementAttribute("result")> SendEmailResult()
        ' Each Email object becomes one messages child. Results come back as the same
        ' SendEmailResult type sendEmailMessage returns.
        Dim results() As Object = Me.Invoke("sendEmail", New Object() {messages})
        Return CType(results(0),SendEmailResult())
    End Function
    
    Public Overloads Sub sendEmailAsync(ByVal messages() As Email)
        Me.sendEmailAsync(messages, Nothing)
    End Sub
    
    Public Overloads Sub sendEmailAsync(ByVal messages() As Email, ByVal userState As Object)
        If (Me.sendEmailOperationCompleted Is Nothing) Then
            Me.sendEmailOperationCompleted = AddressOf Me.OnsendEmailOperationCompleted
        End If
        Me.InvokeAsync("sendEmail", New Object() {messages}, Me.sendEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnsendEmailOperationCompleted(ByVal arg As Object)
        If (Not (Me.sendEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent sendEmailCompleted(Me, New sendEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Carries the same ten headers as update and upsert: everything create sends, plus the
    ''' owner-change options.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AssignmentRuleHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("MruHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("AllowFieldTruncationHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("StreamingEnabledHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("DebuggingHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("EmailHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("OwnerChangeOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function performQuickActions(<System.Xml.Serialization.XmlElementAttribute("quickActions")> ByVal quickActions() As PerformQuickActionRequest) As <System.Xml.Serialization.XmlElementAttribute("result")> PerformQuickActionResult()
        ' Each PerformQuickActionRequest becomes one quickActions child, serialized with its
        ' runtime type.
        Dim results() As Object = Me.Invoke("performQuickActions", New Object() {quickActions})
        ' Results are read in document order as PerformQuickActionResult entries.
        Return CType(results(0),PerformQuickActionResult())
    End Function
    
    Public Overloads Sub performQuickActionsAsync(ByVal quickActions() As PerformQuickActionRequest)
        Me.performQuickActionsAsync(quickActions, Nothing)
    End Sub
    
    Public Overloads Sub performQuickActionsAsync(ByVal quickActions() As PerformQuickActionRequest, ByVal userState As Object)
        If (Me.performQuickActionsOperationCompleted Is Nothing) Then
            Me.performQuickActionsOperationCompleted = AddressOf Me.OnperformQuickActionsOperationCompleted
        End If
        ' All ten header properties are read for this call when its request is built, so they
        ' should stay unchanged until it completes if they must apply to it.
        Me.InvokeAsync("performQuickActions", New Object() {quickActions}, Me.performQuickActionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnperformQuickActionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.performQuickActionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent performQuickActionsCompleted(Me, New performQuickActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' One of the three quick-action reads that send LocaleOptionsValue alongside the session and
    ''' package version headers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LocaleOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeQuickActions(<System.Xml.Serialization.XmlElementAttribute("quickActions")> ByVal quickActions() As String) As <System.Xml.Serialization.XmlElementAttribute("result")> DescribeQuickActionResult()
        ' Each action name becomes one quickActions child; here they are plain strings, unlike the
        ' request objects performQuickActions sends.
        Dim results() As Object = Me.Invoke("describeQuickActions", New Object() {quickActions})
        Return CType(results(0),DescribeQuickActionResult())
    End Function
    
    Public Overloads Sub describeQuickActionsAsync(ByVal quickActions() As String)
        Me.describeQuickActionsAsync(quickActions, Nothing)
    End Sub
    
    Public Overloads Sub describeQuickActionsAsync(ByVal quickActions() As String, ByVal userState As Object)
        If (Me.describeQuickActionsOperationCompleted Is Nothing) Then
            Me.describeQuickActionsOperationCompleted = AddressOf Me.OndescribeQuickActionsOperationCompleted
        End If
        Me.InvokeAsync("describeQuickActions", New Object() {quickActions}, Me.describeQuickActionsOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeQuickActionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeQuickActionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeQuickActionsCompleted(Me, New describeQuickActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same headers as describeQuickActions.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LocaleOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function describeAvailableQuickActions(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal contextType As String) As <System.Xml.Serialization.XmlElementAttribute("result")> DescribeAvailableQuickActionResult()
        ' contextType is marked IsNullable, so Nothing is sent as a contextType element with
        ' xsi:nil="true" rather than left out, unlike the plain string parameters elsewhere in
        ' this class.
        Dim results() As Object = Me.Invoke("describeAvailableQuickActions", New Object() {contextType})
        Return CType(results(0),DescribeAvailableQuickActionResult())
    End Function
    
    Public Overloads Sub describeAvailableQuickActionsAsync(ByVal contextType As String)
        Me.describeAvailableQuickActionsAsync(contextType, Nothing)
    End Sub
    
    Public Overloads Sub describeAvailableQuickActionsAsync(ByVal contextType As String, ByVal userState As Object)
        If (Me.describeAvailableQuickActionsOperationCompleted Is Nothing) Then
            Me.describeAvailableQuickActionsOperationCompleted = AddressOf Me.OndescribeAvailableQuickActionsOperationCompleted
        End If
        ' contextType is passed as is, so a Nothing value produces the same nil element as in the
        ' blocking form.
        Me.InvokeAsync("describeAvailableQuickActions", New Object() {contextType}, Me.describeAvailableQuickActionsOperationCompleted, userState)
    End Sub
    
    Private Sub OndescribeAvailableQuickActionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.describeAvailableQuickActionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent describeAvailableQuickActionsCompleted(Me, New describeAvailableQuickActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same headers as describeQuickActions: session, package version and locale options out, limit
    ''' info back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("PackageVersionHeaderValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LocaleOptionsValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("LimitInfoHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:enterprise.soap.sforce.com", ResponseNamespace:="urn:enterprise.soap.sforce.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function retrieveQuickActionTemplates(<System.Xml.Serialization.XmlElementAttribute("quickActionNames")> ByVal quickActionNames() As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal contextId As String) As <System.Xml.Serialization.XmlElementAttribute("result")> QuickActionTemplateResult()
        ' quickActionNames go out as repeated children, followed by one contextId child. Because
        ' contextId is nullable, Nothing sends it as a nil element: ({"A"}, Nothing) gives a
        ' quickActionNames element and then a nil contextId.
        Dim results() As Object = Me.Invoke("retrieveQuickActionTemplates", New Object() {quickActionNames, contextId})
        ' Entries come from repeated result elements in document order, as
        ' QuickActionTemplateResult objects.
        Return CType(results(0),QuickActionTemplateResult())
    End Function
    
    Public Overloads Sub retrieveQuickActionTemplatesAsync(ByVal quickActionNames() As String, ByVal contextId As String)
        Me.retrieveQuickActionTemplatesAsync(quickActionNames, contextId, Nothing)
    End Sub
    
    Public Overloads Sub retrieveQuickActionTemplatesAsync(ByVal quickActionNames() As String, ByVal contextId As String, ByVal userState As Object)
        If (Me.retrieveQuickActionTemplatesOperationCompleted Is Nothing) Then
            Me.retrieveQuickActionTemplatesOperationCompleted = AddressOf Me.OnretrieveQuickActionTemplatesOperationCompleted
        End If
        ' Both parameters keep the order used by the blocking form, so the two paths produce
        ' identical bodies.
        Me.InvokeAsync("retrieveQuickActionTemplates", New Object() {quickActionNames, contextId}, Me.retrieveQuickActionTemplatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnretrieveQuickActionTemplatesOperationCompleted(ByVal arg As Object)
        ' The same guard every completion callback here uses. Without it, RaiseEvent would still
        ' do nothing when no handler is attached, but the argument object would be built for
        ' nobody.
        If (Not (Me.retrieveQuickActionTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Last of the callbacks. Like the others, it only forwards what the framework reported
            ' and raises the event on the context captured when the call started.
            RaiseEvent retrieveQuickActionTemplatesCompleted(Me, New retrieveQuickActionTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
End Class
