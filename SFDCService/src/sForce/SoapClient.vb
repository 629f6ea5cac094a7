' Wraps a SOAP service contract in a WCF client and exposes each remote operation in two forms.
' For each operation, an implementation of the Soap interface hands a message-wrapper request
' object straight to the channel kept by the inherited ClientBase. A public convenience overload
' then takes loose header and body arguments, packs them into a new wrapper, and calls back
' through the interface. Finally it unpacks the response wrapper into a return value and ByRef
' outputs. Describe, query and account calls return the response's LimitInfoHeader and pass the
' payload out through result. Create, update, upsert, merge, delete, undelete, process and
' convertLead instead return DebuggingInfo and pass out both LimitInfoHeader and result.
Namespace sForce
    
    ''' <summary>
    ''' The debugger steps over every member of this class, so stepping into a call from outside
    ''' lands back in the caller instead of in these wrappers. As a ClientBase, each instance owns
    ''' one channel factory and one channel, and every operation below shares them. Open, Close and
    ''' Abort come from the base class. An instance whose channel has faulted after a communication
    ''' error must be aborted and replaced, because the base class will not reuse a faulted channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SoapClient
        Inherits System.ServiceModel.ClientBase(Of SFDCService.sForce.Soap)
        Implements SFDCService.sForce.Soap
        
        ''' <summary>
        ''' Builds the client from the application's configuration file, taking the client endpoint
        ''' declared for the Soap contract. The base constructor throws if the configuration has no
        ''' usable endpoint for that contract, so this form only works where such an entry exists.
        ''' </summary>
        Public Sub New()
            ' No extra setup follows any base constructor here, so endpoint, binding and
            ' behaviours are fixed entirely by what ClientBase receives.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint from configuration. The name must match an endpoint
        ''' entry for the Soap contract; otherwise the base constructor throws before any call can
        ''' be made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named configuration endpoint but sends to the
        ''' address given in the string, so one configuration entry can serve several hosts. The
        ''' string must parse as an absolute URI, or construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, except that an EndpointAddress object can also carry an
        ''' identity or address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all. Every transport, security and message-size setting
        ''' must already be on the binding passed in, because nothing here adjusts it.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that the convenience login below reaches through the Soap cast.
        ''' It is marked as an advanced member, so editors that hide such members keep it out of
        ''' completion lists, although it stays public. Headers travel inside the request object, so
        ''' the caller must fill them in before passing it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function login(ByVal request As SFDCService.sForce.loginRequest) As SFDCService.sForce.loginResponse Implements SFDCService.sForce.Soap.login
            ' The first call on MyBase.Channel opens the channel if the client has not been opened
            ' explicitly. A SOAP fault or transport error surfaces here as an exception and is not
            ' caught anywhere in this class.
            Return MyBase.Channel.login(request)
        End Function
        
        ''' <summary>
        ''' Login is the only operation in this class that takes a LoginScopeHeader and no
        ''' SessionHeader; every other convenience method starts with a SessionHeader argument. It
        ''' returns the response's result directly, with no ByRef outputs and no LimitInfo.
        ''' </summary>
        Public Function login(ByVal LoginScopeHeader As SFDCService.sForce.LoginScopeHeader, ByVal username As String, ByVal password As String) As SFDCService.sForce.LoginResult
            ' A fresh request wrapper is built on every call, so nothing from an earlier call
            ' leaks into the next one through shared request state.
            Dim inValue As SFDCService.sForce.loginRequest = New SFDCService.sForce.loginRequest()
            inValue.LoginScopeHeader = LoginScopeHeader
            inValue.username = username
            inValue.password = password
            ' The cast to Soap sends the call through the interface mapping, so it reaches
            ' whichever method carries Implements Soap.login, even when that method has another
            ' name, as with logout further down. Calling login on Me with a loginRequest would
            ' also compile here, but the cast keeps every wrapper on one routing rule.
            Dim retVal As SFDCService.sForce.loginResponse = CType(Me,SFDCService.sForce.Soap).login(inValue)
            ' If the channel call threw, execution never gets here and the exception reaches the
            ' caller unchanged.
            Return retVal.result
        End Function
        
        ''' <summary>
        ''' Implementation used by the describeSObject overload below. Code holding a
        ''' describeSObjectRequest it built itself can call this directly to reach response fields
        ''' the convenience form drops.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeSObject(ByVal request As SFDCService.sForce.describeSObjectRequest) As SFDCService.sForce.describeSObjectResponse Implements SFDCService.sForce.Soap.describeSObject
            Return MyBase.Channel.describeSObject(request)
        End Function
        
        ''' <summary>
        ''' Example trace: describeSObject(hdr, Nothing, Nothing, "MyType", r) fills the request
        ''' with hdr, two Nothing values and "MyType", sends it, sets r to the response's result,
        ''' and returns its LimitInfoHeader. The Out attribute on result only marks interop metadata
        ''' and VB does not enforce it, so if the call throws, r keeps whatever value the caller had
        ''' before.
        ''' </summary>
        Public Function describeSObject(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal LocaleOptions As SFDCService.sForce.LocaleOptions, ByVal sObjectType As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.DescribeSObjectResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeSObjectRequest = New SFDCService.sForce.describeSObjectRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.LocaleOptions = LocaleOptions
            inValue.sObjectType = sObjectType
            ' Arguments are copied into the wrapper in the same order as the parameters. Adding a
            ' new parameter therefore means setting the matching wrapper property before this
            ' line, or it is never sent.
            Dim retVal As SFDCService.sForce.describeSObjectResponse = CType(Me,SFDCService.sForce.Soap).describeSObject(inValue)
            ' Result is assigned before the Return, so by the time the caller sees the LimitInfo
            ' array, the ByRef payload has already been written from the same response object.
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeSObjects(ByVal request As SFDCService.sForce.describeSObjectsRequest) As SFDCService.sForce.describeSObjectsResponse Implements SFDCService.sForce.Soap.describeSObjects
            ' Same direct pass-through as the single-type describe, but with the plural request
            ' and response wrappers.
            Return MyBase.Channel.describeSObjects(request)
        End Function
        
        ''' <summary>
        ''' Plural form of describeSObject: an array of type names goes in and an array of
        ''' DescribeSObjectResult comes out through result. Nothing here pairs output entries with
        ''' input names, so any matching of the two is up to the caller.
        ''' </summary>
        Public Function describeSObjects(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal LocaleOptions As SFDCService.sForce.LocaleOptions, ByVal sObjectType() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeSObjectResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeSObjectsRequest = New SFDCService.sForce.describeSObjectsRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.LocaleOptions = LocaleOptions
            inValue.sObjectType = sObjectType
            ' One round trip covers every name in sObjectType, so the cost of the call does not
            ' grow with the number of separate invocations.
            Dim retVal As SFDCService.sForce.describeSObjectsResponse = CType(Me,SFDCService.sForce.Soap).describeSObjects(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeGlobal(ByVal request As SFDCService.sForce.describeGlobalRequest) As SFDCService.sForce.describeGlobalResponse Implements SFDCService.sForce.Soap.describeGlobal
            ' Whole-schema describe pass-through. Its request carries only headers, so this direct
            ' form adds nothing over the overload below except access to the raw response.
            Return MyBase.Channel.describeGlobal(request)
        End Function
        
        ''' <summary>
        ''' Takes no LocaleOptions and no type name: the request holds only the session and package
        ''' headers. A single DescribeGlobalResult comes back through result.
        ''' </summary>
        Public Function describeGlobal(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.DescribeGlobalResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeGlobalRequest = New SFDCService.sForce.describeGlobalRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            ' Apart from the header fields, the request object has nothing for this operation to
            ' vary, so repeated calls with the same headers send identical requests.
            Dim retVal As SFDCService.sForce.describeGlobalResponse = CType(Me,SFDCService.sForce.Soap).describeGlobal(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeDataCategoryGroups(ByVal request As SFDCService.sForce.describeDataCategoryGroupsRequest) As SFDCService.sForce.describeDataCategoryGroupsResponse Implements SFDCService.sForce.Soap.describeDataCategoryGroups
            ' Direct interface route for data category groups, used through the cast in the
            ' overload below.
            Return MyBase.Channel.describeDataCategoryGroups(request)
        End Function
        
        ''' <summary>
        ''' The sObjectType array selects which types to describe category groups for. LocaleOptions
        ''' is passed along like the other describe calls that accept it, and the answer is an array
        ''' of DescribeDataCategoryGroupResult.
        ''' </summary>
        Public Function describeDataCategoryGroups(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal LocaleOptions As SFDCService.sForce.LocaleOptions, ByVal sObjectType() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeDataCategoryGroupResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeDataCategoryGroupsRequest = New SFDCService.sForce.describeDataCategoryGroupsRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.LocaleOptions = LocaleOptions
            inValue.sObjectType = sObjectType
            Dim retVal As SFDCService.sForce.describeDataCategoryGroupsResponse = CType(Me,SFDCService.sForce.Soap).describeDataCategoryGroups(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeDataCategoryGroupStructures(ByVal request As SFDCService.sForce.describeDataCategoryGroupStructuresRequest) As SFDCService.sForce.describeDataCategoryGroupStructuresResponse Implements SFDCService.sForce.Soap.describeDataCategoryGroupStructures
            ' Direct pass-through for category group structures. It carries the pairs and the
            ' topCategoriesOnly flag exactly as set on the request object.
            Return MyBase.Channel.describeDataCategoryGroupStructures(request)
        End Function
        
        ''' <summary>
        ''' Pairs is an array of DataCategoryGroupSobjectTypePair, and topCategoriesOnly is a
        ''' Boolean value type. Passing Nothing for the flag from VB yields False, so the request
        ''' always carries an explicit True or False, never an absent value.
        ''' </summary>
        Public Function describeDataCategoryGroupStructures(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal LocaleOptions As SFDCService.sForce.LocaleOptions, ByVal pairs() As SFDCService.sForce.DataCategoryGroupSobjectTypePair, ByVal topCategoriesOnly As Boolean, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeDataCategoryGroupStructureResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeDataCategoryGroupStructuresRequest = New SFDCService.sForce.describeDataCategoryGroupStructuresRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.LocaleOptions = LocaleOptions
            inValue.pairs = pairs
            ' The flag is set after the pairs; the order of these property assignments has no
            ' effect on the message, only on readability.
            inValue.topCategoriesOnly = topCategoriesOnly
            Dim retVal As SFDCService.sForce.describeDataCategoryGroupStructuresResponse = CType(Me,SFDCService.sForce.Soap).describeDataCategoryGroupStructures(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeFlexiPages(ByVal request As SFDCService.sForce.describeFlexiPagesRequest) As SFDCService.sForce.describeFlexiPagesResponse Implements SFDCService.sForce.Soap.describeFlexiPages
            ' Pass-through for flexi page describes, reached from the overload below.
            Return MyBase.Channel.describeFlexiPages(request)
        End Function
        
        ''' <summary>
        ''' FlexiPages is an array of page name strings. There is no LocaleOptions parameter here,
        ''' unlike describeSObject, and the answer is an array of DescribeFlexiPageResult.
        ''' </summary>
        Public Function describeFlexiPages(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal flexiPages() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeFlexiPageResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeFlexiPagesRequest = New SFDCService.sForce.describeFlexiPagesRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.flexiPages = flexiPages
            Dim retVal As SFDCService.sForce.describeFlexiPagesResponse = CType(Me,SFDCService.sForce.Soap).describeFlexiPages(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeAppMenu(ByVal request As SFDCService.sForce.describeAppMenuRequest) As SFDCService.sForce.describeAppMenuResponse Implements SFDCService.sForce.Soap.describeAppMenu
            ' Pass-through for the app menu describe.
            Return MyBase.Channel.describeAppMenu(request)
        End Function
        
        ''' <summary>
        ''' AppMenuType selects which menu to describe and is the only body argument. The items come
        ''' back as an array of DescribeAppMenuItem rather than a single wrapper result.
        ''' </summary>
        Public Function describeAppMenu(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal appMenuType As SFDCService.sForce.AppMenuType, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeAppMenuItem) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeAppMenuRequest = New SFDCService.sForce.describeAppMenuRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.appMenuType = appMenuType
            Dim retVal As SFDCService.sForce.describeAppMenuResponse = CType(Me,SFDCService.sForce.Soap).describeAppMenu(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeGlobalTheme(ByVal request As SFDCService.sForce.describeGlobalThemeRequest) As SFDCService.sForce.describeGlobalThemeResponse Implements SFDCService.sForce.Soap.describeGlobalTheme
            ' Pass-through for the global theme describe, reached by the overload below.
            Return MyBase.Channel.describeGlobalTheme(request)
        End Function
        
        ''' <summary>
        ''' Global theme comes back as a single DescribeGlobalTheme object, unlike describeTheme,
        ''' which returns an array of items for named types.
        ''' </summary>
        Public Function describeGlobalTheme(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.DescribeGlobalTheme) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeGlobalThemeRequest = New SFDCService.sForce.describeGlobalThemeRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            Dim retVal As SFDCService.sForce.describeGlobalThemeResponse = CType(Me,SFDCService.sForce.Soap).describeGlobalTheme(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeTheme(ByVal request As SFDCService.sForce.describeThemeRequest) As SFDCService.sForce.describeThemeResponse Implements SFDCService.sForce.Soap.describeTheme
            Return MyBase.Channel.describeTheme(request)
        End Function
        
        ''' <summary>
        ''' The parameter and request property are spelled sobjectType with a lowercase o. VB
        ''' identifiers ignore case, so this is the same kind of name the other methods use, and it
        ''' can be renamed without clashing as long as the request property is matched.
        ''' </summary>
        Public Function describeTheme(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal sobjectType() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeThemeItem) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeThemeRequest = New SFDCService.sForce.describeThemeRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.sobjectType = sobjectType
            Dim retVal As SFDCService.sForce.describeThemeResponse = CType(Me,SFDCService.sForce.Soap).describeTheme(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeLayout(ByVal request As SFDCService.sForce.describeLayoutRequest) As SFDCService.sForce.describeLayoutResponse Implements SFDCService.sForce.Soap.describeLayout
            ' Pass-through for layout describes. The overload below fills both the type name and
            ' the record type ids.
            Return MyBase.Channel.describeLayout(request)
        End Function
        
        ''' <summary>
        ''' One type name plus an optional array of record type ids go in, and a single
        ''' DescribeLayoutResult comes out. describeCompactLayouts further down takes exactly the
        ''' same inputs but a different result type.
        ''' </summary>
        Public Function describeLayout(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal sObjectType As String, ByVal recordTypeIds() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.DescribeLayoutResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeLayoutRequest = New SFDCService.sForce.describeLayoutRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.sObjectType = sObjectType
            inValue.recordTypeIds = recordTypeIds
            Dim retVal As SFDCService.sForce.describeLayoutResponse = CType(Me,SFDCService.sForce.Soap).describeLayout(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeSoftphoneLayout(ByVal request As SFDCService.sForce.describeSoftphoneLayoutRequest) As SFDCService.sForce.describeSoftphoneLayoutResponse Implements SFDCService.sForce.Soap.describeSoftphoneLayout
            ' Pass-through for the softphone layout describe, whose request holds only headers.
            Return MyBase.Channel.describeSoftphoneLayout(request)
        End Function
        
        ''' <summary>
        ''' No body arguments at all: the session and package headers are the whole input, and one
        ''' DescribeSoftphoneLayoutResult comes back.
        ''' </summary>
        Public Function describeSoftphoneLayout(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.DescribeSoftphoneLayoutResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeSoftphoneLayoutRequest = New SFDCService.sForce.describeSoftphoneLayoutRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            Dim retVal As SFDCService.sForce.describeSoftphoneLayoutResponse = CType(Me,SFDCService.sForce.Soap).describeSoftphoneLayout(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeSearchLayouts(ByVal request As SFDCService.sForce.describeSearchLayoutsRequest) As SFDCService.sForce.describeSearchLayoutsResponse Implements SFDCService.sForce.Soap.describeSearchLayouts
            ' Pass-through for search layouts.
            Return MyBase.Channel.describeSearchLayouts(request)
        End Function
        
        ''' <summary>
        ''' Takes an array of type names and returns an array of DescribeSearchLayoutResult. This
        ''' mirrors describeSObjects in shape, but without LocaleOptions.
        ''' </summary>
        Public Function describeSearchLayouts(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal sObjectType() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeSearchLayoutResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeSearchLayoutsRequest = New SFDCService.sForce.describeSearchLayoutsRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.sObjectType = sObjectType
            Dim retVal As SFDCService.sForce.describeSearchLayoutsResponse = CType(Me,SFDCService.sForce.Soap).describeSearchLayouts(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeSearchScopeOrder(ByVal request As SFDCService.sForce.describeSearchScopeOrderRequest) As SFDCService.sForce.describeSearchScopeOrderResponse Implements SFDCService.sForce.Soap.describeSearchScopeOrder
            ' Pass-through for search scope order, which takes only headers.
            Return MyBase.Channel.describeSearchScopeOrder(request)
        End Function
        
        ''' <summary>
        ''' Returns the scope order as an array of DescribeSearchScopeOrderResult through result,
        ''' while the function value stays the LimitInfo array, as in the other describe wrappers.
        ''' </summary>
        Public Function describeSearchScopeOrder(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeSearchScopeOrderResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeSearchScopeOrderRequest = New SFDCService.sForce.describeSearchScopeOrderRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            Dim retVal As SFDCService.sForce.describeSearchScopeOrderResponse = CType(Me,SFDCService.sForce.Soap).describeSearchScopeOrder(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeCompactLayouts(ByVal request As SFDCService.sForce.describeCompactLayoutsRequest) As SFDCService.sForce.describeCompactLayoutsResponse Implements SFDCService.sForce.Soap.describeCompactLayouts
            ' Pass-through for compact layouts.
            Return MyBase.Channel.describeCompactLayouts(request)
        End Function
        
        ''' <summary>
        ''' Parameter list matches describeLayout one for one, so switching a caller between the two
        ''' changes only the method name and the result type.
        ''' </summary>
        Public Function describeCompactLayouts(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal sObjectType As String, ByVal recordTypeIds() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.DescribeCompactLayoutsResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeCompactLayoutsRequest = New SFDCService.sForce.describeCompactLayoutsRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.sObjectType = sObjectType
            inValue.recordTypeIds = recordTypeIds
            Dim retVal As SFDCService.sForce.describeCompactLayoutsResponse = CType(Me,SFDCService.sForce.Soap).describeCompactLayouts(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeApprovalLayout(ByVal request As SFDCService.sForce.describeApprovalLayoutRequest) As SFDCService.sForce.describeApprovalLayoutResponse Implements SFDCService.sForce.Soap.describeApprovalLayout
            ' Pass-through for approval layouts.
            Return MyBase.Channel.describeApprovalLayout(request)
        End Function
        
        ''' <summary>
        ''' Takes one type name plus an array of approval process names, and returns an array of
        ''' DescribeApprovalLayout.
        ''' </summary>
        Public Function describeApprovalLayout(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal sObjectType As String, ByVal approvalProcessNames() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeApprovalLayout) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeApprovalLayoutRequest = New SFDCService.sForce.describeApprovalLayoutRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.sObjectType = sObjectType
            inValue.approvalProcessNames = approvalProcessNames
            Dim retVal As SFDCService.sForce.describeApprovalLayoutResponse = CType(Me,SFDCService.sForce.Soap).describeApprovalLayout(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeTabs(ByVal request As SFDCService.sForce.describeTabsRequest) As SFDCService.sForce.describeTabsResponse Implements SFDCService.sForce.Soap.describeTabs
            ' Pass-through for tab sets, which takes only headers.
            Return MyBase.Channel.describeTabs(request)
        End Function
        
        ''' <summary>
        ''' Every tab set comes back as an array of DescribeTabSetResult; the request carries no
        ''' filter argument.
        ''' </summary>
        Public Function describeTabs(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeTabSetResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeTabsRequest = New SFDCService.sForce.describeTabsRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            Dim retVal As SFDCService.sForce.describeTabsResponse = CType(Me,SFDCService.sForce.Soap).describeTabs(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function create(ByVal request As SFDCService.sForce.createRequest) As SFDCService.sForce.createResponse Implements SFDCService.sForce.Soap.create
            ' Pass-through for record creation. Unlike the describe calls, the convenience form of
            ' this operation surfaces the response's DebuggingInfo.
            Return MyBase.Channel.create(request)
        End Function
        
        ''' <summary>
        ''' This is the first of the record-changing wrappers, and its shape is flipped: the
        ''' function value is DebuggingInfo, while LimitInfoHeader and the SaveResult array both
        ''' leave through ByRef arguments. Each header has its own type, so swapping two header
        ''' arguments fails to compile. A positional Nothing, however, fits any slot, so count
        ''' positions carefully when leaving headers out.
        ''' </summary>
        Public Function create(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal AssignmentRuleHeader As SFDCService.sForce.AssignmentRuleHeader, ByVal MruHeader As SFDCService.sForce.MruHeader, ByVal AllowFieldTruncationHeader As SFDCService.sForce.AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As SFDCService.sForce.DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As SFDCService.sForce.StreamingEnabledHeader, ByVal AllOrNoneHeader As SFDCService.sForce.AllOrNoneHeader, ByVal DebuggingHeader As SFDCService.sForce.DebuggingHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal EmailHeader As SFDCService.sForce.EmailHeader, ByVal sObjects() As SFDCService.sForce.sObject, <System.Runtime.InteropServices.OutAttribute()>  ByRef LimitInfoHeader() As SFDCService.sForce.LimitInfo, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.SaveResult) As SFDCService.sForce.DebuggingInfo
            Dim inValue As SFDCService.sForce.createRequest = New SFDCService.sForce.createRequest()
            inValue.SessionHeader = SessionHeader
            inValue.AssignmentRuleHeader = AssignmentRuleHeader
            inValue.MruHeader = MruHeader
            inValue.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            inValue.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            inValue.StreamingEnabledHeader = StreamingEnabledHeader
            inValue.AllOrNoneHeader = AllOrNoneHeader
            inValue.DebuggingHeader = DebuggingHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.EmailHeader = EmailHeader
            inValue.sObjects = sObjects
            ' Exactly one request goes out for the whole sObjects array, so a batch of records
            ' travels in one call.
            Dim retVal As SFDCService.sForce.createResponse = CType(Me,SFDCService.sForce.Soap).create(inValue)
            ' Both outputs are written only after the call returns. If it throws, neither
            ' LimitInfoHeader nor result is touched, and both keep the caller's earlier values.
            LimitInfoHeader = retVal.LimitInfoHeader
            result = retVal.result
            Return retVal.DebuggingInfo
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function update(ByVal request As SFDCService.sForce.updateRequest) As SFDCService.sForce.updateResponse Implements SFDCService.sForce.Soap.update
            ' Pass-through for updates. The request type carries the same header set as create,
            ' plus OwnerChangeOptions.
            Return MyBase.Channel.update(request)
        End Function
        
        ''' <summary>
        ''' Same as create, except that OwnerChangeOptions sits between EmailHeader and sObjects.
        ''' Positional calls ported from create need one extra argument in that spot.
        ''' </summary>
        Public Function update(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal AssignmentRuleHeader As SFDCService.sForce.AssignmentRuleHeader, ByVal MruHeader As SFDCService.sForce.MruHeader, ByVal AllowFieldTruncationHeader As SFDCService.sForce.AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As SFDCService.sForce.DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As SFDCService.sForce.StreamingEnabledHeader, ByVal AllOrNoneHeader As SFDCService.sForce.AllOrNoneHeader, ByVal DebuggingHeader As SFDCService.sForce.DebuggingHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal EmailHeader As SFDCService.sForce.EmailHeader, ByVal OwnerChangeOptions As SFDCService.sForce.OwnerChangeOptions, ByVal sObjects() As SFDCService.sForce.sObject, <System.Runtime.InteropServices.OutAttribute()>  ByRef LimitInfoHeader() As SFDCService.sForce.LimitInfo, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.SaveResult) As SFDCService.sForce.DebuggingInfo
            Dim inValue As SFDCService.sForce.updateRequest = New SFDCService.sForce.updateRequest()
            inValue.SessionHeader = SessionHeader
            inValue.AssignmentRuleHeader = AssignmentRuleHeader
            inValue.MruHeader = MruHeader
            inValue.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            inValue.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            inValue.StreamingEnabledHeader = StreamingEnabledHeader
            inValue.AllOrNoneHeader = AllOrNoneHeader
            inValue.DebuggingHeader = DebuggingHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.EmailHeader = EmailHeader
            ' OwnerChangeOptions is set last among the options, just before the records, following
            ' the parameter order.
            inValue.OwnerChangeOptions = OwnerChangeOptions
            inValue.sObjects = sObjects
            Dim retVal As SFDCService.sForce.updateResponse = CType(Me,SFDCService.sForce.Soap).update(inValue)
            LimitInfoHeader = retVal.LimitInfoHeader
            result = retVal.result
            Return retVal.DebuggingInfo
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function upsert(ByVal request As SFDCService.sForce.upsertRequest) As SFDCService.sForce.upsertResponse Implements SFDCService.sForce.Soap.upsert
            ' Pass-through for upsert.
            Return MyBase.Channel.upsert(request)
        End Function
        
        ''' <summary>
        ''' Same header list as update, plus externalIDFieldName just before sObjects. Results come
        ''' back as UpsertResult rather than SaveResult, so code shared with create or update cannot
        ''' reuse the same result array type.
        ''' </summary>
        Public Function upsert(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal AssignmentRuleHeader As SFDCService.sForce.AssignmentRuleHeader, ByVal MruHeader As SFDCService.sForce.MruHeader, ByVal AllowFieldTruncationHeader As SFDCService.sForce.AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As SFDCService.sForce.DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As SFDCService.sForce.StreamingEnabledHeader, ByVal AllOrNoneHeader As SFDCService.sForce.AllOrNoneHeader, ByVal DebuggingHeader As SFDCService.sForce.DebuggingHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal EmailHeader As SFDCService.sForce.EmailHeader, ByVal OwnerChangeOptions As SFDCService.sForce.OwnerChangeOptions, ByVal externalIDFieldName As String, ByVal sObjects() As SFDCService.sForce.sObject, <System.Runtime.InteropServices.OutAttribute()>  ByRef LimitInfoHeader() As SFDCService.sForce.LimitInfo, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.UpsertResult) As SFDCService.sForce.DebuggingInfo
            Dim inValue As SFDCService.sForce.upsertRequest = New SFDCService.sForce.upsertRequest()
            inValue.SessionHeader = SessionHeader
            inValue.AssignmentRuleHeader = AssignmentRuleHeader
            inValue.MruHeader = MruHeader
            inValue.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            inValue.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            inValue.StreamingEnabledHeader = StreamingEnabledHeader
            inValue.AllOrNoneHeader = AllOrNoneHeader
            inValue.DebuggingHeader = DebuggingHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.EmailHeader = EmailHeader
            inValue.OwnerChangeOptions = OwnerChangeOptions
            ' The external id field name is a single string applied to the whole sObjects array,
            ' not one per record.
            inValue.externalIDFieldName = externalIDFieldName
            inValue.sObjects = sObjects
            Dim retVal As SFDCService.sForce.upsertResponse = CType(Me,SFDCService.sForce.Soap).upsert(inValue)
            LimitInfoHeader = retVal.LimitInfoHeader
            result = retVal.result
            Return retVal.DebuggingInfo
        End Function
        
        ''' <summary>
        ''' The wrapper type is mergeRequest1, not mergeRequest. VB names ignore case, so a wrapper
        ''' called mergeRequest would collide with the MergeRequest element type used by the
        ''' overload below. The two names must stay distinct if either is renamed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function merge(ByVal request As SFDCService.sForce.mergeRequest1) As SFDCService.sForce.mergeResponse Implements SFDCService.sForce.Soap.merge
            Return MyBase.Channel.merge(request)
        End Function
        
        ''' <summary>
        ''' Here the parameter named request is an array of MergeRequest items, not a wrapper. The
        ''' header list has no AllOrNoneHeader, so arguments copied from create shift by one
        ''' position.
        ''' </summary>
        Public Function merge(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal AssignmentRuleHeader As SFDCService.sForce.AssignmentRuleHeader, ByVal MruHeader As SFDCService.sForce.MruHeader, ByVal AllowFieldTruncationHeader As SFDCService.sForce.AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As SFDCService.sForce.DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As SFDCService.sForce.StreamingEnabledHeader, ByVal DebuggingHeader As SFDCService.sForce.DebuggingHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal EmailHeader As SFDCService.sForce.EmailHeader, ByVal request() As SFDCService.sForce.MergeRequest, <System.Runtime.InteropServices.OutAttribute()>  ByRef LimitInfoHeader() As SFDCService.sForce.LimitInfo, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.MergeResult) As SFDCService.sForce.DebuggingInfo
            ' InValue is the mergeRequest1 wrapper, and its request property receives the caller's
            ' MergeRequest array a few lines down. Inside this method the name request always
            ' means that array.
            Dim inValue As SFDCService.sForce.mergeRequest1 = New SFDCService.sForce.mergeRequest1()
            inValue.SessionHeader = SessionHeader
            inValue.AssignmentRuleHeader = AssignmentRuleHeader
            inValue.MruHeader = MruHeader
            inValue.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            inValue.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            inValue.StreamingEnabledHeader = StreamingEnabledHeader
            inValue.DebuggingHeader = DebuggingHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.EmailHeader = EmailHeader
            inValue.request = request
            Dim retVal As SFDCService.sForce.mergeResponse = CType(Me,SFDCService.sForce.Soap).merge(inValue)
            LimitInfoHeader = retVal.LimitInfoHeader
            result = retVal.result
            Return retVal.DebuggingInfo
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function delete(ByVal request As SFDCService.sForce.deleteRequest) As SFDCService.sForce.deleteResponse Implements SFDCService.sForce.Soap.delete
            ' Pass-through for delete. Its request has its own header set, including
            ' UserTerritoryDeleteHeader.
            Return MyBase.Channel.delete(request)
        End Function
        
        ''' <summary>
        ''' Header order differs from create: PackageVersionHeader comes second, and
        ''' UserTerritoryDeleteHeader and EmailHeader precede AllowFieldTruncationHeader. Records
        ''' are identified by an ids string array instead of sObjects, and a DeleteResult array
        ''' comes back.
        ''' </summary>
        Public Function delete(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal UserTerritoryDeleteHeader As SFDCService.sForce.UserTerritoryDeleteHeader, ByVal EmailHeader As SFDCService.sForce.EmailHeader, ByVal AllowFieldTruncationHeader As SFDCService.sForce.AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As SFDCService.sForce.DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As SFDCService.sForce.StreamingEnabledHeader, ByVal AllOrNoneHeader As SFDCService.sForce.AllOrNoneHeader, ByVal DebuggingHeader As SFDCService.sForce.DebuggingHeader, ByVal ids() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef LimitInfoHeader() As SFDCService.sForce.LimitInfo, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DeleteResult) As SFDCService.sForce.DebuggingInfo
            Dim inValue As SFDCService.sForce.deleteRequest = New SFDCService.sForce.deleteRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.UserTerritoryDeleteHeader = UserTerritoryDeleteHeader
            inValue.EmailHeader = EmailHeader
            inValue.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            inValue.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            inValue.StreamingEnabledHeader = StreamingEnabledHeader
            inValue.AllOrNoneHeader = AllOrNoneHeader
            inValue.DebuggingHeader = DebuggingHeader
            ' Only ids are sent, no record bodies, so the request stays small whatever the objects
            ' contain.
            inValue.ids = ids
            Dim retVal As SFDCService.sForce.deleteResponse = CType(Me,SFDCService.sForce.Soap).delete(inValue)
            LimitInfoHeader = retVal.LimitInfoHeader
            result = retVal.result
            Return retVal.DebuggingInfo
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function undelete(ByVal request As SFDCService.sForce.undeleteRequest) As SFDCService.sForce.undeleteResponse Implements SFDCService.sForce.Soap.undelete
            ' Pass-through for undelete.
            Return MyBase.Channel.undelete(request)
        End Function
        
        ''' <summary>
        ''' Takes no AssignmentRule, Mru or Email header, and PackageVersionHeader comes after
        ''' DebuggingHeader. Like delete, it works on an ids array and returns DebuggingInfo with
        ''' UndeleteResult entries in result.
        ''' </summary>
        Public Function undelete(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal AllowFieldTruncationHeader As SFDCService.sForce.AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As SFDCService.sForce.DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As SFDCService.sForce.StreamingEnabledHeader, ByVal AllOrNoneHeader As SFDCService.sForce.AllOrNoneHeader, ByVal DebuggingHeader As SFDCService.sForce.DebuggingHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal ids() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef LimitInfoHeader() As SFDCService.sForce.LimitInfo, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.UndeleteResult) As SFDCService.sForce.DebuggingInfo
            Dim inValue As SFDCService.sForce.undeleteRequest = New SFDCService.sForce.undeleteRequest()
            inValue.SessionHeader = SessionHeader
            inValue.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            inValue.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            inValue.StreamingEnabledHeader = StreamingEnabledHeader
            inValue.AllOrNoneHeader = AllOrNoneHeader
            inValue.DebuggingHeader = DebuggingHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.ids = ids
            Dim retVal As SFDCService.sForce.undeleteResponse = CType(Me,SFDCService.sForce.Soap).undelete(inValue)
            LimitInfoHeader = retVal.LimitInfoHeader
            result = retVal.result
            Return retVal.DebuggingInfo
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function emptyRecycleBin(ByVal request As SFDCService.sForce.emptyRecycleBinRequest) As SFDCService.sForce.emptyRecycleBinResponse Implements SFDCService.sForce.Soap.emptyRecycleBin
            ' Pass-through for emptying the recycle bin.
            Return MyBase.Channel.emptyRecycleBin(request)
        End Function
        
        ''' <summary>
        ''' Although this wrapper takes ids like delete, it follows the describe-style shape: it
        ''' returns LimitInfo and takes only a SessionHeader besides the ids, with no debugging or
        ''' package headers.
        ''' </summary>
        Public Function emptyRecycleBin(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal ids() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.EmptyRecycleBinResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.emptyRecycleBinRequest = New SFDCService.sForce.emptyRecycleBinRequest()
            inValue.SessionHeader = SessionHeader
            inValue.ids = ids
            Dim retVal As SFDCService.sForce.emptyRecycleBinResponse = CType(Me,SFDCService.sForce.Soap).emptyRecycleBin(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function retrieve(ByVal request As SFDCService.sForce.retrieveRequest) As SFDCService.sForce.retrieveResponse Implements SFDCService.sForce.Soap.retrieve
            ' Pass-through for retrieve by id.
            Return MyBase.Channel.retrieve(request)
        End Function
        
        ''' <summary>
        ''' FieldList is one string, not an array, so any list of fields must already be combined
        ''' into it by the caller. SObjectType names a single type for all the ids, and the records
        ''' come back as an sObject array.
        ''' </summary>
        Public Function retrieve(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal QueryOptions As SFDCService.sForce.QueryOptions, ByVal MruHeader As SFDCService.sForce.MruHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal fieldList As String, ByVal sObjectType As String, ByVal ids() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.sObject) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.retrieveRequest = New SFDCService.sForce.retrieveRequest()
            inValue.SessionHeader = SessionHeader
            inValue.QueryOptions = QueryOptions
            inValue.MruHeader = MruHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.fieldList = fieldList
            inValue.sObjectType = sObjectType
            inValue.ids = ids
            Dim retVal As SFDCService.sForce.retrieveResponse = CType(Me,SFDCService.sForce.Soap).retrieve(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function process(ByVal request As SFDCService.sForce.processRequest1) As SFDCService.sForce.processResponse Implements SFDCService.sForce.Soap.process
            ' Uses the wrapper processRequest1, which is kept distinct from the element type
            ' ProcessRequest for the same case-insensitivity reason as mergeRequest1.
            Return MyBase.Channel.process(request)
        End Function
        
        ''' <summary>
        ''' Actions is an array of ProcessRequest items. The header list is a subset of create's,
        ''' without AssignmentRule, Mru, AllOrNone or Email headers, and DebuggingInfo is returned
        ''' as with the other record-changing calls.
        ''' </summary>
        Public Function process(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal AllowFieldTruncationHeader As SFDCService.sForce.AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As SFDCService.sForce.DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As SFDCService.sForce.StreamingEnabledHeader, ByVal DebuggingHeader As SFDCService.sForce.DebuggingHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal actions() As SFDCService.sForce.ProcessRequest, <System.Runtime.InteropServices.OutAttribute()>  ByRef LimitInfoHeader() As SFDCService.sForce.LimitInfo, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.ProcessResult) As SFDCService.sForce.DebuggingInfo
            Dim inValue As SFDCService.sForce.processRequest1 = New SFDCService.sForce.processRequest1()
            inValue.SessionHeader = SessionHeader
            inValue.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            inValue.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            inValue.StreamingEnabledHeader = StreamingEnabledHeader
            inValue.DebuggingHeader = DebuggingHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.actions = actions
            Dim retVal As SFDCService.sForce.processResponse = CType(Me,SFDCService.sForce.Soap).process(inValue)
            LimitInfoHeader = retVal.LimitInfoHeader
            result = retVal.result
            Return retVal.DebuggingInfo
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function convertLead(ByVal request As SFDCService.sForce.convertLeadRequest) As SFDCService.sForce.convertLeadResponse Implements SFDCService.sForce.Soap.convertLead
            ' Pass-through for lead conversion.
            Return MyBase.Channel.convertLead(request)
        End Function
        
        ''' <summary>
        ''' Same headers as process, in the same order. The body is an array of LeadConvert, and a
        ''' LeadConvertResult array comes back through result.
        ''' </summary>
        Public Function convertLead(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal AllowFieldTruncationHeader As SFDCService.sForce.AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As SFDCService.sForce.DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As SFDCService.sForce.StreamingEnabledHeader, ByVal DebuggingHeader As SFDCService.sForce.DebuggingHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal leadConverts() As SFDCService.sForce.LeadConvert, <System.Runtime.InteropServices.OutAttribute()>  ByRef LimitInfoHeader() As SFDCService.sForce.LimitInfo, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.LeadConvertResult) As SFDCService.sForce.DebuggingInfo
            Dim inValue As SFDCService.sForce.convertLeadRequest = New SFDCService.sForce.convertLeadRequest()
            inValue.SessionHeader = SessionHeader
            inValue.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            inValue.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            inValue.StreamingEnabledHeader = StreamingEnabledHeader
            inValue.DebuggingHeader = DebuggingHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.leadConverts = leadConverts
            Dim retVal As SFDCService.sForce.convertLeadResponse = CType(Me,SFDCService.sForce.Soap).convertLead(inValue)
            LimitInfoHeader = retVal.LimitInfoHeader
            result = retVal.result
            Return retVal.DebuggingInfo
        End Function
        
        ''' <summary>
        ''' Implements Soap.logout under the name sForce_Soap_logout. The Implements clause, not the
        ''' name, binds it to the interface, so the Soap cast in logout below still reaches it.
        ''' Because members without a modifier are public in a VB class, this method is also
        ''' callable by its own name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function sForce_Soap_logout(ByVal request As SFDCService.sForce.logoutRequest) As SFDCService.sForce.logoutResponse Implements SFDCService.sForce.Soap.logout
            Return MyBase.Channel.logout(request)
        End Function
        
        ''' <summary>
        ''' The only convenience method with no result output: the request carries just the session
        ''' header, and only the response's LimitInfoHeader is returned.
        ''' </summary>
        Public Function logout(ByVal SessionHeader As SFDCService.sForce.SessionHeader) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.logoutRequest = New SFDCService.sForce.logoutRequest()
            inValue.SessionHeader = SessionHeader
            ' After this call the client object itself stays open. Ending the remote session does
            ' not close the channel, which is still done through the inherited Close or Abort.
            Dim retVal As SFDCService.sForce.logoutResponse = CType(Me,SFDCService.sForce.Soap).logout(inValue)
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function invalidateSessions(ByVal request As SFDCService.sForce.invalidateSessionsRequest) As SFDCService.sForce.invalidateSessionsResponse Implements SFDCService.sForce.Soap.invalidateSessions
            ' Pass-through for invalidating sessions.
            Return MyBase.Channel.invalidateSessions(request)
        End Function
        
        ''' <summary>
        ''' SessionHeader authorizes the call, while sessionIds lists the sessions to act on; the
        ''' two are separate inputs. One InvalidateSessionsResult array comes back.
        ''' </summary>
        Public Function invalidateSessions(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal sessionIds() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.InvalidateSessionsResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.invalidateSessionsRequest = New SFDCService.sForce.invalidateSessionsRequest()
            inValue.SessionHeader = SessionHeader
            inValue.sessionIds = sessionIds
            Dim retVal As SFDCService.sForce.invalidateSessionsResponse = CType(Me,SFDCService.sForce.Soap).invalidateSessions(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getDeleted(ByVal request As SFDCService.sForce.getDeletedRequest) As SFDCService.sForce.getDeletedResponse Implements SFDCService.sForce.Soap.getDeleted
            ' Pass-through for deleted-record lookups over a date span.
            Return MyBase.Channel.getDeleted(request)
        End Function
        
        ''' <summary>
        ''' StartDate and endDate are Date value types, so a Nothing argument from VB becomes
        ''' Date.MinValue rather than a missing field. No range check happens here: both values are
        ''' sent as given.
        ''' </summary>
        Public Function getDeleted(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal sObjectType As String, ByVal startDate As Date, ByVal endDate As Date, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.GetDeletedResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.getDeletedRequest = New SFDCService.sForce.getDeletedRequest()
            inValue.SessionHeader = SessionHeader
            inValue.sObjectType = sObjectType
            inValue.startDate = startDate
            inValue.endDate = endDate
            Dim retVal As SFDCService.sForce.getDeletedResponse = CType(Me,SFDCService.sForce.Soap).getDeleted(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getUpdated(ByVal request As SFDCService.sForce.getUpdatedRequest) As SFDCService.sForce.getUpdatedResponse Implements SFDCService.sForce.Soap.getUpdated
            ' Pass-through for updated-record lookups, with the same request shape as getDeleted.
            Return MyBase.Channel.getUpdated(request)
        End Function
        
        ''' <summary>
        ''' The parameters match getDeleted exactly; only the result type, GetUpdatedResult,
        ''' differs. The same Date.MinValue rule applies to Nothing arguments.
        ''' </summary>
        Public Function getUpdated(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal sObjectType As String, ByVal startDate As Date, ByVal endDate As Date, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.GetUpdatedResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.getUpdatedRequest = New SFDCService.sForce.getUpdatedRequest()
            inValue.SessionHeader = SessionHeader
            inValue.sObjectType = sObjectType
            inValue.startDate = startDate
            inValue.endDate = endDate
            Dim retVal As SFDCService.sForce.getUpdatedResponse = CType(Me,SFDCService.sForce.Soap).getUpdated(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function query(ByVal request As SFDCService.sForce.queryRequest) As SFDCService.sForce.queryResponse Implements SFDCService.sForce.Soap.query
            ' Pass-through for queries.
            Return MyBase.Channel.query(request)
        End Function
        
        ''' <summary>
        ''' QueryString is sent as one opaque string with QueryOptions, MruHeader and
        ''' PackageVersionHeader. A single QueryResult comes back through result.
        ''' </summary>
        Public Function query(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal QueryOptions As SFDCService.sForce.QueryOptions, ByVal MruHeader As SFDCService.sForce.MruHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal queryString As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.QueryResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.queryRequest = New SFDCService.sForce.queryRequest()
            inValue.SessionHeader = SessionHeader
            inValue.QueryOptions = QueryOptions
            inValue.MruHeader = MruHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.queryString = queryString
            Dim retVal As SFDCService.sForce.queryResponse = CType(Me,SFDCService.sForce.Soap).query(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function queryAll(ByVal request As SFDCService.sForce.queryAllRequest) As SFDCService.sForce.queryAllResponse Implements SFDCService.sForce.Soap.queryAll
            ' Pass-through for queryAll.
            Return MyBase.Channel.queryAll(request)
        End Function
        
        ''' <summary>
        ''' Compared with query, this wrapper drops MruHeader and PackageVersionHeader and keeps
        ''' only the session, QueryOptions and the query string. The output type is the same
        ''' QueryResult.
        ''' </summary>
        Public Function queryAll(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal QueryOptions As SFDCService.sForce.QueryOptions, ByVal queryString As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.QueryResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.queryAllRequest = New SFDCService.sForce.queryAllRequest()
            inValue.SessionHeader = SessionHeader
            inValue.QueryOptions = QueryOptions
            inValue.queryString = queryString
            Dim retVal As SFDCService.sForce.queryAllResponse = CType(Me,SFDCService.sForce.Soap).queryAll(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function queryMore(ByVal request As SFDCService.sForce.queryMoreRequest) As SFDCService.sForce.queryMoreResponse Implements SFDCService.sForce.Soap.queryMore
            ' Pass-through for queryMore.
            Return MyBase.Channel.queryMore(request)
        End Function
        
        ''' <summary>
        ''' Takes a queryLocator string in place of a query string, along with session and
        ''' QueryOptions, and fills the same QueryResult type as query and queryAll.
        ''' </summary>
        Public Function queryMore(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal QueryOptions As SFDCService.sForce.QueryOptions, ByVal queryLocator As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.QueryResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.queryMoreRequest = New SFDCService.sForce.queryMoreRequest()
            inValue.SessionHeader = SessionHeader
            inValue.QueryOptions = QueryOptions
            inValue.queryLocator = queryLocator
            Dim retVal As SFDCService.sForce.queryMoreResponse = CType(Me,SFDCService.sForce.Soap).queryMore(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function search(ByVal request As SFDCService.sForce.searchRequest) As SFDCService.sForce.searchResponse Implements SFDCService.sForce.Soap.search
            ' Pass-through for search.
            Return MyBase.Channel.search(request)
        End Function
        
        ''' <summary>
        ''' SearchString is passed as one string. The answer is a single SearchResult, not an array.
        ''' </summary>
        Public Function search(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal searchString As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.SearchResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.searchRequest = New SFDCService.sForce.searchRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.searchString = searchString
            Dim retVal As SFDCService.sForce.searchResponse = CType(Me,SFDCService.sForce.Soap).search(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getServerTimestamp(ByVal request As SFDCService.sForce.getServerTimestampRequest) As SFDCService.sForce.getServerTimestampResponse Implements SFDCService.sForce.Soap.getServerTimestamp
            ' Pass-through for the server timestamp request, which holds only the session header.
            Return MyBase.Channel.getServerTimestamp(request)
        End Function
        
        ''' <summary>
        ''' The session header is the only input, and GetServerTimestampResult comes back through
        ''' result.
        ''' </summary>
        Public Function getServerTimestamp(ByVal SessionHeader As SFDCService.sForce.SessionHeader, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.GetServerTimestampResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.getServerTimestampRequest = New SFDCService.sForce.getServerTimestampRequest()
            inValue.SessionHeader = SessionHeader
            Dim retVal As SFDCService.sForce.getServerTimestampResponse = CType(Me,SFDCService.sForce.Soap).getServerTimestamp(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function setPassword(ByVal request As SFDCService.sForce.setPasswordRequest) As SFDCService.sForce.setPasswordResponse Implements SFDCService.sForce.Soap.setPassword
            ' Pass-through for setting a password.
            Return MyBase.Channel.setPassword(request)
        End Function
        
        ''' <summary>
        ''' UserId and password go into the request as plain string properties; this wrapper does
        ''' nothing else with them.
        ''' </summary>
        Public Function setPassword(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal userId As String, ByVal password As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.SetPasswordResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.setPasswordRequest = New SFDCService.sForce.setPasswordRequest()
            inValue.SessionHeader = SessionHeader
            inValue.userId = userId
            inValue.password = password
            Dim retVal As SFDCService.sForce.setPasswordResponse = CType(Me,SFDCService.sForce.Soap).setPassword(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function resetPassword(ByVal request As SFDCService.sForce.resetPasswordRequest) As SFDCService.sForce.resetPasswordResponse Implements SFDCService.sForce.Soap.resetPassword
            ' Pass-through for resetting a password.
            Return MyBase.Channel.resetPassword(request)
        End Function
        
        ''' <summary>
        ''' Takes an EmailHeader and a userId but no password value. ResetPasswordResult comes back
        ''' through result.
        ''' </summary>
        Public Function resetPassword(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal EmailHeader As SFDCService.sForce.EmailHeader, ByVal userId As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.ResetPasswordResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.resetPasswordRequest = New SFDCService.sForce.resetPasswordRequest()
            inValue.SessionHeader = SessionHeader
            inValue.EmailHeader = EmailHeader
            inValue.userId = userId
            Dim retVal As SFDCService.sForce.resetPasswordResponse = CType(Me,SFDCService.sForce.Soap).resetPassword(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getUserInfo(ByVal request As SFDCService.sForce.getUserInfoRequest) As SFDCService.sForce.getUserInfoResponse Implements SFDCService.sForce.Soap.getUserInfo
            ' Pass-through for user info, whose request holds only the session header.
            Return MyBase.Channel.getUserInfo(request)
        End Function
        
        ''' <summary>
        ''' Like getServerTimestamp, it takes only the session header and returns a single result
        ''' object.
        ''' </summary>
        Public Function getUserInfo(ByVal SessionHeader As SFDCService.sForce.SessionHeader, <System.Runtime.InteropServices.OutAttribute()>  ByRef result As SFDCService.sForce.GetUserInfoResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.getUserInfoRequest = New SFDCService.sForce.getUserInfoRequest()
            inValue.SessionHeader = SessionHeader
            Dim retVal As SFDCService.sForce.getUserInfoResponse = CType(Me,SFDCService.sForce.Soap).getUserInfo(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function sendEmailMessage(ByVal request As SFDCService.sForce.sendEmailMessageRequest) As SFDCService.sForce.sendEmailMessageResponse Implements SFDCService.sForce.Soap.sendEmailMessage
            ' Pass-through for sending email messages identified by id.
            Return MyBase.Channel.sendEmailMessage(request)
        End Function
        
        ''' <summary>
        ''' Takes an ids string array and returns a SendEmailResult array, the same result type that
        ''' sendEmail below uses for Email objects.
        ''' </summary>
        Public Function sendEmailMessage(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal ids() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.SendEmailResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.sendEmailMessageRequest = New SFDCService.sForce.sendEmailMessageRequest()
            inValue.SessionHeader = SessionHeader
            inValue.ids = ids
            Dim retVal As SFDCService.sForce.sendEmailMessageResponse = CType(Me,SFDCService.sForce.Soap).sendEmailMessage(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function sendEmail(ByVal request As SFDCService.sForce.sendEmailRequest) As SFDCService.sForce.sendEmailResponse Implements SFDCService.sForce.Soap.sendEmail
            Return MyBase.Channel.sendEmail(request)
        End Function
        
        ''' <summary>
        ''' Messages is an array of Email objects instead of ids. Apart from that, the shape is
        ''' identical to sendEmailMessage.
        ''' </summary>
        Public Function sendEmail(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal messages() As SFDCService.sForce.Email, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.SendEmailResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.sendEmailRequest = New SFDCService.sForce.sendEmailRequest()
            inValue.SessionHeader = SessionHeader
            inValue.messages = messages
            Dim retVal As SFDCService.sForce.sendEmailResponse = CType(Me,SFDCService.sForce.Soap).sendEmail(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function performQuickActions(ByVal request As SFDCService.sForce.performQuickActionsRequest) As SFDCService.sForce.performQuickActionsResponse Implements SFDCService.sForce.Soap.performQuickActions
            Return MyBase.Channel.performQuickActions(request)
        End Function
        
        ''' <summary>
        ''' Takes the full header set that update takes, including DebuggingHeader and
        ''' OwnerChangeOptions. It still follows the describe-style shape, though: the return value
        ''' is LimitInfo and only result is passed out. Any other response field is reachable only
        ''' through the interface method with a performQuickActionsRequest.
        ''' </summary>
        Public Function performQuickActions(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal AssignmentRuleHeader As SFDCService.sForce.AssignmentRuleHeader, ByVal MruHeader As SFDCService.sForce.MruHeader, ByVal AllowFieldTruncationHeader As SFDCService.sForce.AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As SFDCService.sForce.DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As SFDCService.sForce.StreamingEnabledHeader, ByVal AllOrNoneHeader As SFDCService.sForce.AllOrNoneHeader, ByVal DebuggingHeader As SFDCService.sForce.DebuggingHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal EmailHeader As SFDCService.sForce.EmailHeader, ByVal OwnerChangeOptions As SFDCService.sForce.OwnerChangeOptions, ByVal quickActions() As SFDCService.sForce.PerformQuickActionRequest, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.PerformQuickActionResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.performQuickActionsRequest = New SFDCService.sForce.performQuickActionsRequest()
            inValue.SessionHeader = SessionHeader
            inValue.AssignmentRuleHeader = AssignmentRuleHeader
            inValue.MruHeader = MruHeader
            inValue.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            inValue.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            inValue.StreamingEnabledHeader = StreamingEnabledHeader
            inValue.AllOrNoneHeader = AllOrNoneHeader
            inValue.DebuggingHeader = DebuggingHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.EmailHeader = EmailHeader
            inValue.OwnerChangeOptions = OwnerChangeOptions
            inValue.quickActions = quickActions
            ' One request carries every PerformQuickActionRequest in quickActions, and result
            ' receives the PerformQuickActionResult array from the same response.
            Dim retVal As SFDCService.sForce.performQuickActionsResponse = CType(Me,SFDCService.sForce.Soap).performQuickActions(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeQuickActions(ByVal request As SFDCService.sForce.describeQuickActionsRequest) As SFDCService.sForce.describeQuickActionsResponse Implements SFDCService.sForce.Soap.describeQuickActions
            ' Pass-through for describing named quick actions.
            Return MyBase.Channel.describeQuickActions(request)
        End Function
        
        ''' <summary>
        ''' QuickActions is an array of action name strings, and LocaleOptions is passed as in the
        ''' other describe calls. A DescribeQuickActionResult array comes back.
        ''' </summary>
        Public Function describeQuickActions(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal LocaleOptions As SFDCService.sForce.LocaleOptions, ByVal quickActions() As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeQuickActionResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeQuickActionsRequest = New SFDCService.sForce.describeQuickActionsRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.LocaleOptions = LocaleOptions
            inValue.quickActions = quickActions
            Dim retVal As SFDCService.sForce.describeQuickActionsResponse = CType(Me,SFDCService.sForce.Soap).describeQuickActions(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function describeAvailableQuickActions(ByVal request As SFDCService.sForce.describeAvailableQuickActionsRequest) As SFDCService.sForce.describeAvailableQuickActionsResponse Implements SFDCService.sForce.Soap.describeAvailableQuickActions
            ' Pass-through for listing available quick actions.
            Return MyBase.Channel.describeAvailableQuickActions(request)
        End Function
        
        ''' <summary>
        ''' ContextType is a single string, unlike the name arrays taken by describeQuickActions.
        ''' The answer is an array of DescribeAvailableQuickActionResult.
        ''' </summary>
        Public Function describeAvailableQuickActions(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal LocaleOptions As SFDCService.sForce.LocaleOptions, ByVal contextType As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.DescribeAvailableQuickActionResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.describeAvailableQuickActionsRequest = New SFDCService.sForce.describeAvailableQuickActionsRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.LocaleOptions = LocaleOptions
            inValue.contextType = contextType
            Dim retVal As SFDCService.sForce.describeAvailableQuickActionsResponse = CType(Me,SFDCService.sForce.Soap).describeAvailableQuickActions(inValue)
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function retrieveQuickActionTemplates(ByVal request As SFDCService.sForce.retrieveQuickActionTemplatesRequest) As SFDCService.sForce.retrieveQuickActionTemplatesResponse Implements SFDCService.sForce.Soap.retrieveQuickActionTemplates
            ' Pass-through for quick action templates.
            Return MyBase.Channel.retrieveQuickActionTemplates(request)
        End Function
        
        ''' <summary>
        ''' Takes an array of action names plus one contextId string that applies to all of them,
        ''' and returns a QuickActionTemplateResult array.
        ''' </summary>
        Public Function retrieveQuickActionTemplates(ByVal SessionHeader As SFDCService.sForce.SessionHeader, ByVal PackageVersionHeader() As SFDCService.sForce.PackageVersion, ByVal LocaleOptions As SFDCService.sForce.LocaleOptions, ByVal quickActionNames() As String, ByVal contextId As String, <System.Runtime.InteropServices.OutAttribute()>  ByRef result() As SFDCService.sForce.QuickActionTemplateResult) As SFDCService.sForce.LimitInfo()
            Dim inValue As SFDCService.sForce.retrieveQuickActionTemplatesRequest = New SFDCService.sForce.retrieveQuickActionTemplatesRequest()
            inValue.SessionHeader = SessionHeader
            inValue.PackageVersionHeader = PackageVersionHeader
            inValue.LocaleOptions = LocaleOptions
            inValue.quickActionNames = quickActionNames
            inValue.contextId = contextId
            Dim retVal As SFDCService.sForce.retrieveQuickActionTemplatesResponse = CType(Me,SFDCService.sForce.Soap).retrieveQuickActionTemplates(inValue)
            ' As in every other describe-style wrapper, result is written before the LimitInfo
            ' array is returned, both from the same response.
            result = retVal.result
            Return retVal.LimitInfoHeader
        End Function
        
    End Class
    
End Namespace
