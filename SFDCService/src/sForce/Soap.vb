' Declares the client-side contract for a SOAP service whose messages use the
' urn:enterprise.soap.sforce.com namespace, so that a WCF proxy or channel factory can call it.
' Each operation takes one request message object and returns one response message object, rather
' than separate parameters. Each operation also lists the typed faults it can return, all in the
' urn:fault.enterprise.soap.sforce.com namespace. Registering ApiFault as a known type lets the
' XML serializer recognise fault details built on that base. No state is kept here; a generated
' client class or channel supplies the transport and session handling.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace sForce
    
    ''' <summary>
    ''' ConfigurationName "sForce.Soap" is the contract name that an endpoint element in the
    ''' application configuration must use for WCF to bind to this interface; renaming it breaks
    ''' that lookup. On every operation, Action is "", so requests go out with an empty SOAPAction,
    ''' and ReplyAction "*" accepts a reply with any action. XmlSerializerFormat with
    ''' SupportFaults=true makes WCF read fault details with XmlSerializer into the listed fault
    ''' types, so each fault Name and Namespace must match the XML the service sends. Operations
    ''' with no FaultContract, such as describeCompactLayouts or performQuickActions, raise only an
    ''' untyped FaultException when the service returns a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="urn:enterprise.soap.sforce.com", ConfigurationName:="sForce.Soap")>  _
    Public Interface Soap
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(LoginFault), Action:="", Name:="LoginFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function login(ByVal request As sForce.loginRequest) As sForce.loginResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeSObject(ByVal request As sForce.describeSObjectRequest) As sForce.describeSObjectResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeSObjects(ByVal request As sForce.describeSObjectsRequest) As sForce.describeSObjectsResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeGlobal(ByVal request As sForce.describeGlobalRequest) As sForce.describeGlobalResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeDataCategoryGroups(ByVal request As sForce.describeDataCategoryGroupsRequest) As sForce.describeDataCategoryGroupsResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeDataCategoryGroupStructures(ByVal request As sForce.describeDataCategoryGroupStructuresRequest) As sForce.describeDataCategoryGroupStructuresResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeFlexiPages(ByVal request As sForce.describeFlexiPagesRequest) As sForce.describeFlexiPagesResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeAppMenu(ByVal request As sForce.describeAppMenuRequest) As sForce.describeAppMenuResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeGlobalTheme(ByVal request As sForce.describeGlobalThemeRequest) As sForce.describeGlobalThemeResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeTheme(ByVal request As sForce.describeThemeRequest) As sForce.describeThemeResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeLayout(ByVal request As sForce.describeLayoutRequest) As sForce.describeLayoutResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeSoftphoneLayout(ByVal request As sForce.describeSoftphoneLayoutRequest) As sForce.describeSoftphoneLayoutResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeSearchLayouts(ByVal request As sForce.describeSearchLayoutsRequest) As sForce.describeSearchLayoutsResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeSearchScopeOrder(ByVal request As sForce.describeSearchScopeOrderRequest) As sForce.describeSearchScopeOrderResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeCompactLayouts(ByVal request As sForce.describeCompactLayoutsRequest) As sForce.describeCompactLayoutsResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeApprovalLayout(ByVal request As sForce.describeApprovalLayoutRequest) As sForce.describeApprovalLayoutResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeTabs(ByVal request As sForce.describeTabsRequest) As sForce.describeTabsResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function create(ByVal request As sForce.createRequest) As sForce.createResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function update(ByVal request As sForce.updateRequest) As sForce.updateResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function upsert(ByVal request As sForce.upsertRequest) As sForce.upsertResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function merge(ByVal request As sForce.mergeRequest1) As sForce.mergeResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function delete(ByVal request As sForce.deleteRequest) As sForce.deleteResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function undelete(ByVal request As sForce.undeleteRequest) As sForce.undeleteResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function emptyRecycleBin(ByVal request As sForce.emptyRecycleBinRequest) As sForce.emptyRecycleBinResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(MalformedQueryFault), Action:="", Name:="MalformedQueryFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function retrieve(ByVal request As sForce.retrieveRequest) As sForce.retrieveResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function process(ByVal request As sForce.processRequest1) As sForce.processResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function convertLead(ByVal request As sForce.convertLeadRequest) As sForce.convertLeadResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function logout(ByVal request As sForce.logoutRequest) As sForce.logoutResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function invalidateSessions(ByVal request As sForce.invalidateSessionsRequest) As sForce.invalidateSessionsResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function getDeleted(ByVal request As sForce.getDeletedRequest) As sForce.getDeletedResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function getUpdated(ByVal request As sForce.getUpdatedRequest) As sForce.getUpdatedResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(MalformedQueryFault), Action:="", Name:="MalformedQueryFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidQueryLocatorFault), Action:="", Name:="InvalidQueryLocatorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function query(ByVal request As sForce.queryRequest) As sForce.queryResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(MalformedQueryFault), Action:="", Name:="MalformedQueryFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidQueryLocatorFault), Action:="", Name:="InvalidQueryLocatorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function queryAll(ByVal request As sForce.queryAllRequest) As sForce.queryAllResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(MalformedQueryFault), Action:="", Name:="MalformedQueryFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidQueryLocatorFault), Action:="", Name:="InvalidQueryLocatorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function queryMore(ByVal request As sForce.queryMoreRequest) As sForce.queryMoreResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidFieldFault), Action:="", Name:="InvalidFieldFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidSObjectFault), Action:="", Name:="InvalidSObjectFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(MalformedSearchFault), Action:="", Name:="MalformedSearchFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function search(ByVal request As sForce.searchRequest) As sForce.searchResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function getServerTimestamp(ByVal request As sForce.getServerTimestampRequest) As sForce.getServerTimestampResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidNewPasswordFault), Action:="", Name:="InvalidNewPasswordFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function setPassword(ByVal request As sForce.setPasswordRequest) As sForce.setPasswordResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidIdFault), Action:="", Name:="InvalidIdFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function resetPassword(ByVal request As sForce.resetPasswordRequest) As sForce.resetPasswordResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function getUserInfo(ByVal request As sForce.getUserInfoRequest) As sForce.getUserInfoResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function sendEmailMessage(ByVal request As sForce.sendEmailMessageRequest) As sForce.sendEmailMessageResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(UnexpectedErrorFault), Action:="", Name:="UnexpectedErrorFault", Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function sendEmail(ByVal request As sForce.sendEmailRequest) As sForce.sendEmailResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function performQuickActions(ByVal request As sForce.performQuickActionsRequest) As sForce.performQuickActionsResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeQuickActions(ByVal request As sForce.describeQuickActionsRequest) As sForce.describeQuickActionsResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function describeAvailableQuickActions(ByVal request As sForce.describeAvailableQuickActionsRequest) As sForce.describeAvailableQuickActionsResponse
        
        'CODEGEN: Generating message contract since the operation has multiple return values.
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ApiFault))>  _
        Function retrieveQuickActionTemplates(ByVal request As sForce.retrieveQuickActionTemplatesRequest) As sForce.retrieveQuickActionTemplatesResponse
    End Interface
End Namespace
