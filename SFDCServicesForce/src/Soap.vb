' Declares the SOAP contract that a WCF client channel or proxy uses to call the remote enterprise
' SOAP service. Each Function sends exactly one request message object and blocks until it gets
' back one response message object, or until a fault exception is raised. The attributes tell WCF
' how to shape the messages: every operation uses XmlSerializer formatting with fault support and
' registers ApiFault as a known type. Most operations also list the typed faults they can return,
' all in the urn:fault.enterprise.soap.sforce.com namespace. The interface holds no state and
' imposes no order of calls.
Option Strict On
Option Explicit On



''' <summary>
''' The contract Namespace qualifies the operation and message elements on the wire, so it must
''' match the service's schema or requests will not be recognised. ConfigurationName is the name an
''' endpoint's contract setting in the application configuration must use, so renaming it breaks
''' endpoint lookup from config even though the VB interface name stays Soap.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="urn:enterprise.soap.sforce.com", ConfigurationName:="sForce.Soap")>  _
Public Interface Soap
    
    ''' <summary>
    ''' login declares three typed faults: LoginFault, InvalidIdFault and UnexpectedErrorFault. With
    ''' these contracts WCF raises FaultException(Of LoginFault) and the like, so callers can catch
    ''' each case separately. A fault detail that matches none of them arrives as a plain
    ''' FaultException. Because SupportFaults is true, the fault detail types are read with
    ''' XmlSerializer, not DataContractSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(LoginFault), Action:="", Name:="LoginFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function login(ByVal request As loginRequest) As loginResponse
    
    ''' <summary>
    ''' Takes a single describeSObjectRequest wrapper, not loose parameters, so any inputs travel as
    ''' members of that message type. Two faults are declared: InvalidSObjectFault for a rejected
    ''' object and UnexpectedErrorFault for anything else.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeSObject(ByVal request As describeSObjectRequest) As describeSObjectResponse
    
    ''' <summary>
    ''' This is the plural form of the previous operation and declares the same two faults. Changing
    ''' one of them without the other makes callers handle the same error differently depending on
    ''' which method they used.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeSObjects(ByVal request As describeSObjectsRequest) As describeSObjectsResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is declared, so a fault with any other detail type reaches the
    ''' caller as an untyped FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeGlobal(ByVal request As describeGlobalRequest) As describeGlobalResponse
    
    ''' <summary>
    ''' Declares InvalidSObjectFault and UnexpectedErrorFault. Its reply is read into
    ''' describeDataCategoryGroupsResponse by XmlSerializer, so that type's element names must match
    ''' the service's reply or its members stay unset.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeDataCategoryGroups(ByVal request As describeDataCategoryGroupsRequest) As describeDataCategoryGroupsResponse
    
    ''' <summary>
    ''' Declares the same fault pair as describeDataCategoryGroups. Callers that chain the two can
    ''' therefore share one catch pattern.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeDataCategoryGroupStructures(ByVal request As describeDataCategoryGroupStructuresRequest) As describeDataCategoryGroupStructuresResponse
    
    ''' <summary>
    ''' Declares InvalidIdFault rather than InvalidSObjectFault, alongside UnexpectedErrorFault, so
    ''' an identifier the service rejects surfaces as FaultException(Of InvalidIdFault).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeFlexiPages(ByVal request As describeFlexiPagesRequest) As describeFlexiPagesResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed for this operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeAppMenu(ByVal request As describeAppMenuRequest) As describeAppMenuResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed. The request and response wrappers are separate from
    ''' those of describeTheme, so the two calls cannot share message objects.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeGlobalTheme(ByVal request As describeGlobalThemeRequest) As describeGlobalThemeResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed, just as for describeGlobalTheme.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeTheme(ByVal request As describeThemeRequest) As describeThemeResponse
    
    ''' <summary>
    ''' Declares three typed faults: InvalidSObjectFault, InvalidIdFault and UnexpectedErrorFault.
    ''' That is more than the other layout operations here, because this request can be rejected
    ''' either for its object or for an identifier.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeLayout(ByVal request As describeLayoutRequest) As describeLayoutResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeSoftphoneLayout(ByVal request As describeSoftphoneLayoutRequest) As describeSoftphoneLayoutResponse
    
    ''' <summary>
    ''' Declares InvalidSObjectFault and UnexpectedErrorFault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeSearchLayouts(ByVal request As describeSearchLayoutsRequest) As describeSearchLayoutsResponse
    
    ''' <summary>
    ''' Declares no FaultContract at all. Every service fault from this call, whatever its detail,
    ''' therefore surfaces as a plain FaultException, with the detail left unparsed. ApiFault is
    ''' still registered as a known type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeSearchScopeOrder(ByVal request As describeSearchScopeOrderRequest) As describeSearchScopeOrderResponse
    
    ''' <summary>
    ''' Like describeSearchScopeOrder, this has no typed faults, so callers must catch plain
    ''' FaultException to handle service errors.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeCompactLayouts(ByVal request As describeCompactLayoutsRequest) As describeCompactLayoutsResponse
    
    ''' <summary>
    ''' Declares no typed faults. To get typed handling, add a FaultContractAttribute in the same
    ''' form as the others here, and make sure the detail type can be serialized by XmlSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeApprovalLayout(ByVal request As describeApprovalLayoutRequest) As describeApprovalLayoutResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeTabs(ByVal request As describeTabsRequest) As describeTabsResponse
    
    ''' <summary>
    ''' create, update, upsert and merge each declare the same four faults: InvalidSObjectFault,
    ''' InvalidIdFault, InvalidFieldFault and UnexpectedErrorFault. Shared error handling for writes
    ''' can rely on that set. Adding a fault to one of them makes it differ from the others.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function create(ByVal request As createRequest) As createResponse
    
    ''' <summary>
    ''' Declares the same four write faults as create. A rejected field name or value type is
    ''' reported as FaultException(Of InvalidFieldFault).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function update(ByVal request As updateRequest) As updateResponse
    
    ''' <summary>
    ''' Declares the same four write faults as create and update.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function upsert(ByVal request As upsertRequest) As upsertResponse
    
    ''' <summary>
    ''' The parameter type is mergeRequest1, while the response is mergeResponse. The request
    ''' wrapper's type name does not follow the pattern used elsewhere, so it must be used exactly
    ''' as written. It declares the same four faults as the other write operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function merge(ByVal request As mergeRequest1) As mergeResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed. Unlike create or update, an InvalidIdFault detail from
    ''' this call would arrive untyped.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function delete(ByVal request As deleteRequest) As deleteResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed, just as for delete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function undelete(ByVal request As undeleteRequest) As undeleteResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function emptyRecycleBin(ByVal request As emptyRecycleBinRequest) As emptyRecycleBinResponse
    
    ''' <summary>
    ''' Declares five faults: the four write faults plus MalformedQueryFault. This is the only
    ''' operation outside the query and search family that can report a malformed query in typed
    ''' form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(MalformedQueryFault), Action:="", Name:="MalformedQueryFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function retrieve(ByVal request As retrieveRequest) As retrieveResponse
    
    ''' <summary>
    ''' The parameter type is processRequest1, which must be used exactly as written. Declares
    ''' InvalidIdFault and UnexpectedErrorFault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function process(ByVal request As processRequest1) As processResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function convertLead(ByVal request As convertLeadRequest) As convertLeadResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed. Like every operation here, it is a synchronous request
    ''' and reply, so the call returns only after the service answers or faults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function logout(ByVal request As logoutRequest) As logoutResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function invalidateSessions(ByVal request As invalidateSessionsRequest) As invalidateSessionsResponse
    
    ''' <summary>
    ''' getDeleted and getUpdated declare the same pair of faults, InvalidSObjectFault and
    ''' UnexpectedErrorFault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getDeleted(ByVal request As getDeletedRequest) As getDeletedResponse
    
    ''' <summary>
    ''' Declares the same fault pair as getDeleted.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getUpdated(ByVal request As getUpdatedRequest) As getUpdatedResponse
    
    ''' <summary>
    ''' Declares six typed faults, the most of any operation here. Besides the ID, object, field and
    ''' unexpected-error faults, it includes MalformedQueryFault and InvalidQueryLocatorFault. The
    ''' order in which FaultContract attributes are listed has no effect on how WCF matches a fault
    ''' detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(MalformedQueryFault), Action:="", Name:="MalformedQueryFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidQueryLocatorFault), Action:="", Name:="InvalidQueryLocatorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function query(ByVal request As queryRequest) As queryResponse
    
    ''' <summary>
    ''' Declares the same six faults as query, listed in a different order. .NET attribute order
    ''' does not matter, so the two operations behave alike for error handling.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(MalformedQueryFault), Action:="", Name:="MalformedQueryFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidQueryLocatorFault), Action:="", Name:="InvalidQueryLocatorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function queryAll(ByVal request As queryAllRequest) As queryAllResponse
    
    ''' <summary>
    ''' Declares four faults: InvalidFieldFault, UnexpectedErrorFault, InvalidQueryLocatorFault and
    ''' MalformedQueryFault. It omits the InvalidIdFault and InvalidSObjectFault that query
    ''' declares, so those details would arrive as a plain FaultException. The
    ''' ServiceKnownTypeAttribute sitting between the fault attributes changes nothing, because
    ''' attribute order is not significant.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidQueryLocatorFault), Action:="", Name:="InvalidQueryLocatorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.FaultContractAttribute(GetType(MalformedQueryFault), Action:="", Name:="MalformedQueryFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function queryMore(ByVal request As queryMoreRequest) As queryMoreResponse
    
    ''' <summary>
    ''' Declares MalformedSearchFault, the only operation to do so, along with the field, object and
    ''' unexpected-error faults. A malformed query fault is not typed for this operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(MalformedSearchFault), Action:="", Name:="MalformedSearchFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function search(ByVal request As searchRequest) As searchResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed. The response wrapper carries whatever
    ''' getServerTimestampResponse defines; nothing about the time format is decided here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getServerTimestamp(ByVal request As getServerTimestampRequest) As getServerTimestampResponse
    
    ''' <summary>
    ''' Declares InvalidNewPasswordFault, the only operation to do so, along with InvalidIdFault and
    ''' UnexpectedErrorFault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidNewPasswordFault), Action:="", Name:="InvalidNewPasswordFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function setPassword(ByVal request As setPasswordRequest) As setPasswordResponse
    
    ''' <summary>
    ''' Declares InvalidIdFault and UnexpectedErrorFault, but not InvalidNewPasswordFault, unlike
    ''' setPassword.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function resetPassword(ByVal request As resetPasswordRequest) As resetPasswordResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getUserInfo(ByVal request As getUserInfoRequest) As getUserInfoResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed. Its request type is separate from sendEmailRequest, so
    ''' the two email operations cannot swap message objects.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function sendEmailMessage(ByVal request As sendEmailMessageRequest) As sendEmailMessageResponse
    
    ''' <summary>
    ''' Only UnexpectedErrorFault is typed, just as for sendEmailMessage.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", [Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function sendEmail(ByVal request As sendEmailRequest) As sendEmailResponse
    
    ''' <summary>
    ''' Declares no typed faults. This operation and the three quick-action operations after it all
    ''' surface service errors only as plain FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function performQuickActions(ByVal request As performQuickActionsRequest) As performQuickActionsResponse
    
    ''' <summary>
    ''' Declares no typed faults. ApiFault is still registered as a known type, just as on every
    ''' operation here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeQuickActions(ByVal request As describeQuickActionsRequest) As describeQuickActionsResponse
    
    ''' <summary>
    ''' Declares no typed faults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function describeAvailableQuickActions(ByVal request As describeAvailableQuickActionsRequest) As describeAvailableQuickActionsResponse
    
    ''' <summary>
    ''' Declares no typed faults. Adding a FaultContractAttribute in the same namespace would let
    ''' WCF raise a typed FaultException for that detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function retrieveQuickActionTemplates(ByVal request As retrieveQuickActionTemplatesRequest) As retrieveQuickActionTemplatesResponse
End Interface
