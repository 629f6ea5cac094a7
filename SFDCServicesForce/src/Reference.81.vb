' Declares the enumerations that XmlSerializer uses to read and write coded text values in SOAP
' messages. Every type except ExceptionCode is bound to the urn:enterprise.soap.sforce.com
' namespace, and ExceptionCode is bound to urn:fault.enterprise.soap.sforce.com. Each member is
' written as its own bare name unless an XmlEnumAttribute supplies other text, as soapType does
' for prefixed names like xsd:string that are not legal identifiers. The types share no state and
' need no call order. In code each member is an Integer numbered from zero in declaration order,
' but only the name text travels in the XML, so the two can change independently.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization



''' <summary>
''' XmlSerializer matches incoming text to these member names exactly and case-sensitively, and text
''' that matches no member makes deserialization throw, so every string the service can send here
''' needs a member with identical spelling. For that reason names must stay as written, including
''' MAX_TASK_DESCRIPTION_EXCEEEDED and UNSUPPORTED_APEX_TRIGGER_OPERATON; changing a letter silently
''' breaks reading that value. Numeric values run from ALL_OR_NONE_OPERATION_ROLLED_BACK = 0 upward,
''' for example DUPLICATE_VALUE = 53, so inserting a member shifts every later number.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum StatusCode
    
    '''<remarks/>
    ALL_OR_NONE_OPERATION_ROLLED_BACK
    
    '''<remarks/>
    ALREADY_IN_PROCESS
    
    '''<remarks/>
    ASSIGNEE_TYPE_REQUIRED
    
    '''<remarks/>
    BAD_CUSTOM_ENTITY_PARENT_DOMAIN
    
    '''<remarks/>
    BCC_NOT_ALLOWED_IF_BCC_COMPLIANCE_ENABLED
    
    '''<remarks/>
    CANNOT_CASCADE_PRODUCT_ACTIVE
    
    '''<remarks/>
    CANNOT_CHANGE_FIELD_TYPE_OF_APEX_REFERENCED_FIELD
    
    '''<remarks/>
    CANNOT_CHANGE_FIELD_TYPE_OF_REFERENCED_FIELD
    
    '''<remarks/>
    CANNOT_CREATE_ANOTHER_MANAGED_PACKAGE
    
    '''<remarks/>
    CANNOT_DEACTIVATE_DIVISION
    
    '''<remarks/>
    CANNOT_DELETE_LAST_DATED_CONVERSION_RATE
    
    '''<remarks/>
    CANNOT_DELETE_MANAGED_OBJECT
    
    '''<remarks/>
    CANNOT_DISABLE_LAST_ADMIN
    
    '''<remarks/>
    CANNOT_ENABLE_IP_RESTRICT_REQUESTS
    
    '''<remarks/>
    CANNOT_EXECUTE_FLOW_TRIGGER
    
    '''<remarks/>
    CANNOT_FREEZE_SELF
    
    '''<remarks/>
    CANNOT_INSERT_UPDATE_ACTIVATE_ENTITY
    
    '''<remarks/>
    CANNOT_MODIFY_MANAGED_OBJECT
    
    '''<remarks/>
    CANNOT_PASSWORD_LOCKOUT
    
    '''<remarks/>
    CANNOT_RENAME_APEX_REFERENCED_FIELD
    
    '''<remarks/>
    CANNOT_RENAME_APEX_REFERENCED_OBJECT
    
    '''<remarks/>
    CANNOT_RENAME_REFERENCED_FIELD
    
    '''<remarks/>
    CANNOT_RENAME_REFERENCED_OBJECT
    
    '''<remarks/>
    CANNOT_REPARENT_RECORD
    
    '''<remarks/>
    CANNOT_UPDATE_CONVERTED_LEAD
    
    '''<remarks/>
    CANT_DISABLE_CORP_CURRENCY
    
    '''<remarks/>
    CANT_UNSET_CORP_CURRENCY
    
    '''<remarks/>
    CHILD_SHARE_FAILS_PARENT
    
    '''<remarks/>
    CIRCULAR_DEPENDENCY
    
    '''<remarks/>
    COLLISION_DETECTED
    
    '''<remarks/>
    COMMUNITY_NOT_ACCESSIBLE
    
    '''<remarks/>
    CUSTOM_APEX_ERROR
    
    '''<remarks/>
    CUSTOM_CLOB_FIELD_LIMIT_EXCEEDED
    
    '''<remarks/>
    CUSTOM_ENTITY_OR_FIELD_LIMIT
    
    '''<remarks/>
    CUSTOM_FIELD_INDEX_LIMIT_EXCEEDED
    
    '''<remarks/>
    CUSTOM_INDEX_EXISTS
    
    '''<remarks/>
    CUSTOM_LINK_LIMIT_EXCEEDED
    
    '''<remarks/>
    CUSTOM_METADATA_LIMIT_EXCEEDED
    
    '''<remarks/>
    CUSTOM_TAB_LIMIT_EXCEEDED
    
    '''<remarks/>
    DELETE_FAILED
    
    '''<remarks/>
    DELETE_OPERATION_TOO_LARGE
    
    '''<remarks/>
    DELETE_REQUIRED_ON_CASCADE
    
    '''<remarks/>
    DEPENDENCY_EXISTS
    
    '''<remarks/>
    DUPLICATES_DETECTED
    
    '''<remarks/>
    DUPLICATE_CASE_SOLUTION
    
    '''<remarks/>
    DUPLICATE_COMM_NICKNAME
    
    '''<remarks/>
    DUPLICATE_CUSTOM_ENTITY_DEFINITION
    
    '''<remarks/>
    DUPLICATE_CUSTOM_TAB_MOTIF
    
    '''<remarks/>
    DUPLICATE_DEVELOPER_NAME
    
    '''<remarks/>
    DUPLICATE_EXTERNAL_ID
    
    '''<remarks/>
    DUPLICATE_MASTER_LABEL
    
    '''<remarks/>
    DUPLICATE_SENDER_DISPLAY_NAME
    
    '''<remarks/>
    DUPLICATE_USERNAME
    
    '''<remarks/>
    DUPLICATE_VALUE
    
    '''<remarks/>
    EMAIL_NOT_PROCESSED_DUE_TO_PRIOR_ERROR
    
    '''<remarks/>
    EMPTY_SCONTROL_FILE_NAME
    
    '''<remarks/>
    ENTITY_FAILED_IFLASTMODIFIED_ON_UPDATE
    
    '''<remarks/>
    ENTITY_IS_ARCHIVED
    
    '''<remarks/>
    ENTITY_IS_DELETED
    
    '''<remarks/>
    ENTITY_IS_LOCKED
    
    '''<remarks/>
    ENVIRONMENT_HUB_MEMBERSHIP_CONFLICT
    
    '''<remarks/>
    ENVIRONMENT_HUB_MEMBERSHIP_ERROR_JOINING_HUB
    
    '''<remarks/>
    ENVIRONMENT_HUB_MEMBERSHIP_USER_ALREADY_IN_HUB
    
    '''<remarks/>
    ENVIRONMENT_HUB_MEMBERSHIP_USER_NOT_ORG_ADMIN
    
    '''<remarks/>
    ERROR_IN_MAILER
    
    '''<remarks/>
    FAILED_ACTIVATION
    
    '''<remarks/>
    FIELD_CUSTOM_VALIDATION_EXCEPTION
    
    '''<remarks/>
    FIELD_FILTER_VALIDATION_EXCEPTION
    
    '''<remarks/>
    FIELD_INTEGRITY_EXCEPTION
    
    '''<remarks/>
    FILTERED_LOOKUP_LIMIT_EXCEEDED
    
    '''<remarks/>
    HTML_FILE_UPLOAD_NOT_ALLOWED
    
    '''<remarks/>
    IMAGE_TOO_LARGE
    
    '''<remarks/>
    INACTIVE_OWNER_OR_USER
    
    '''<remarks/>
    INSUFFICIENT_ACCESS_ON_CROSS_REFERENCE_ENTITY
    
    '''<remarks/>
    INSUFFICIENT_ACCESS_OR_READONLY
    
    '''<remarks/>
    INVALID_ACCESS_LEVEL
    
    '''<remarks/>
    INVALID_ARGUMENT_TYPE
    
    '''<remarks/>
    INVALID_ASSIGNEE_TYPE
    
    '''<remarks/>
    INVALID_ASSIGNMENT_RULE
    
    '''<remarks/>
    INVALID_BATCH_OPERATION
    
    '''<remarks/>
    INVALID_CONTENT_TYPE
    
    '''<remarks/>
    INVALID_CREDIT_CARD_INFO
    
    '''<remarks/>
    INVALID_CROSS_REFERENCE_KEY
    
    '''<remarks/>
    INVALID_CROSS_REFERENCE_TYPE_FOR_FIELD
    
    '''<remarks/>
    INVALID_CURRENCY_CONV_RATE
    
    '''<remarks/>
    INVALID_CURRENCY_CORP_RATE
    
    '''<remarks/>
    INVALID_CURRENCY_ISO
    
    '''<remarks/>
    INVALID_DATA_CATEGORY_GROUP_REFERENCE
    
    '''<remarks/>
    INVALID_DATA_URI
    
    '''<remarks/>
    INVALID_EMAIL_ADDRESS
    
    '''<remarks/>
    INVALID_EMPTY_KEY_OWNER
    
    '''<remarks/>
    INVALID_FIELD
    
    '''<remarks/>
    INVALID_FIELD_FOR_INSERT_UPDATE
    
    '''<remarks/>
    INVALID_FIELD_WHEN_USING_TEMPLATE
    
    '''<remarks/>
    INVALID_FILTER_ACTION
    
    '''<remarks/>
    INVALID_GOOGLE_DOCS_URL
    
    '''<remarks/>
    INVALID_ID_FIELD
    
    '''<remarks/>
    INVALID_INET_ADDRESS
    
    '''<remarks/>
    INVALID_LINEITEM_CLONE_STATE
    
    '''<remarks/>
    INVALID_MASTER_OR_TRANSLATED_SOLUTION
    
    '''<remarks/>
    INVALID_MESSAGE_ID_REFERENCE
    
    '''<remarks/>
    INVALID_OAUTH_URL
    
    '''<remarks/>
    INVALID_OPERATION
    
    '''<remarks/>
    INVALID_OPERATOR
    
    '''<remarks/>
    INVALID_OR_NULL_FOR_RESTRICTED_PICKLIST
    
    '''<remarks/>
    INVALID_OWNER
    
    '''<remarks/>
    INVALID_PACKAGE_VERSION
    
    '''<remarks/>
    INVALID_PARTNER_NETWORK_STATUS
    
    '''<remarks/>
    INVALID_PERSON_ACCOUNT_OPERATION
    
    '''<remarks/>
    INVALID_QUERY_LOCATOR
    
    '''<remarks/>
    INVALID_READ_ONLY_USER_DML
    
    '''<remarks/>
    INVALID_SAVE_AS_ACTIVITY_FLAG
    
    '''<remarks/>
    INVALID_SESSION_ID
    
    '''<remarks/>
    INVALID_SETUP_OWNER
    
    '''<remarks/>
    INVALID_SIGNUP_COUNTRY
    
    '''<remarks/>
    INVALID_SITE_DELETE_EXCEPTION
    
    '''<remarks/>
    INVALID_SITE_FILE_IMPORTED_EXCEPTION
    
    '''<remarks/>
    INVALID_SITE_FILE_TYPE_EXCEPTION
    
    '''<remarks/>
    INVALID_STATUS
    
    '''<remarks/>
    INVALID_SUBDOMAIN
    
    '''<remarks/>
    INVALID_TYPE
    
    '''<remarks/>
    INVALID_TYPE_FOR_OPERATION
    
    '''<remarks/>
    INVALID_TYPE_ON_FIELD_IN_RECORD
    
    '''<remarks/>
    IP_RANGE_LIMIT_EXCEEDED
    
    '''<remarks/>
    JIGSAW_IMPORT_LIMIT_EXCEEDED
    
    '''<remarks/>
    LICENSE_LIMIT_EXCEEDED
    
    '''<remarks/>
    LIGHT_PORTAL_USER_EXCEPTION
    
    '''<remarks/>
    LIMIT_EXCEEDED
    
    '''<remarks/>
    MALFORMED_ID
    
    '''<remarks/>
    MANAGER_NOT_DEFINED
    
    '''<remarks/>
    MASSMAIL_RETRY_LIMIT_EXCEEDED
    
    '''<remarks/>
    MASS_MAIL_LIMIT_EXCEEDED
    
    '''<remarks/>
    MATCH_DEFINITION_ERROR
    
    '''<remarks/>
    MATCH_OPERATION_ERROR
    
    '''<remarks/>
    MATCH_OPERATION_INVALID_ENGINE_ERROR
    
    '''<remarks/>
    MATCH_OPERATION_UNKNOWN_ENGINE_ERROR
    
    '''<remarks/>
    MATCH_OPERATION_UNKNOWN_RULE_ERROR
    
    '''<remarks/>
    MATCH_RUNTIME_ERROR
    
    '''<remarks/>
    MAXIMUM_CCEMAILS_EXCEEDED
    
    '''<remarks/>
    MAXIMUM_DASHBOARD_COMPONENTS_EXCEEDED
    
    '''<remarks/>
    MAXIMUM_HIERARCHY_LEVELS_REACHED
    
    '''<remarks/>
    MAXIMUM_SIZE_OF_ATTACHMENT
    
    '''<remarks/>
    MAXIMUM_SIZE_OF_DOCUMENT
    
    '''<remarks/>
    MAX_ACTIONS_PER_RULE_EXCEEDED
    
    '''<remarks/>
    MAX_ACTIVE_RULES_EXCEEDED
    
    '''<remarks/>
    MAX_APPROVAL_STEPS_EXCEEDED
    
    '''<remarks/>
    MAX_FORMULAS_PER_RULE_EXCEEDED
    
    '''<remarks/>
    MAX_RULES_EXCEEDED
    
    '''<remarks/>
    MAX_RULE_ENTRIES_EXCEEDED
    
    '''<remarks/>
    MAX_TASK_DESCRIPTION_EXCEEEDED
    
    '''<remarks/>
    MAX_TM_RULES_EXCEEDED
    
    '''<remarks/>
    MAX_TM_RULE_ITEMS_EXCEEDED
    
    '''<remarks/>
    MERGE_FAILED
    
    '''<remarks/>
    MISSING_ARGUMENT
    
    '''<remarks/>
    MIXED_DML_OPERATION
    
    '''<remarks/>
    NONUNIQUE_SHIPPING_ADDRESS
    
    '''<remarks/>
    NO_APPLICABLE_PROCESS
    
    '''<remarks/>
    NO_ATTACHMENT_PERMISSION
    
    '''<remarks/>
    NO_INACTIVE_DIVISION_MEMBERS
    
    '''<remarks/>
    NO_MASS_MAIL_PERMISSION
    
    '''<remarks/>
    NO_SUCH_USER_EXISTS
    
    '''<remarks/>
    NUMBER_OUTSIDE_VALID_RANGE
    
    '''<remarks/>
    NUM_HISTORY_FIELDS_BY_SOBJECT_EXCEEDED
    
    '''<remarks/>
    OPTED_OUT_OF_MASS_MAIL
    
    '''<remarks/>
    OP_WITH_INVALID_USER_TYPE_EXCEPTION
    
    '''<remarks/>
    PACKAGE_LICENSE_REQUIRED
    
    '''<remarks/>
    PACKAGING_API_INSTALL_FAILED
    
    '''<remarks/>
    PACKAGING_API_UNINSTALL_FAILED
    
    '''<remarks/>
    PORTAL_NO_ACCESS
    
    '''<remarks/>
    PORTAL_USER_ALREADY_EXISTS_FOR_CONTACT
    
    '''<remarks/>
    PRIVATE_CONTACT_ON_ASSET
    
    '''<remarks/>
    QUERY_TIMEOUT
    
    '''<remarks/>
    RECORD_IN_USE_BY_WORKFLOW
    
    '''<remarks/>
    REQUEST_RUNNING_TOO_LONG
    
    '''<remarks/>
    REQUIRED_FEATURE_MISSING
    
    '''<remarks/>
    REQUIRED_FIELD_MISSING
    
    '''<remarks/>
    SELF_REFERENCE_FROM_FLOW
    
    '''<remarks/>
    SELF_REFERENCE_FROM_TRIGGER
    
    '''<remarks/>
    SHARE_NEEDED_FOR_CHILD_OWNER
    
    '''<remarks/>
    SINGLE_EMAIL_LIMIT_EXCEEDED
    
    '''<remarks/>
    STANDARD_PRICE_NOT_DEFINED
    
    '''<remarks/>
    STORAGE_LIMIT_EXCEEDED
    
    '''<remarks/>
    STRING_TOO_LONG
    
    '''<remarks/>
    SUBDOMAIN_IN_USE
    
    '''<remarks/>
    TABSET_LIMIT_EXCEEDED
    
    '''<remarks/>
    TEMPLATE_NOT_ACTIVE
    
    '''<remarks/>
    TEMPLATE_NOT_FOUND
    
    '''<remarks/>
    TERRITORY_REALIGN_IN_PROGRESS
    
    '''<remarks/>
    TEXT_DATA_OUTSIDE_SUPPORTED_CHARSET
    
    '''<remarks/>
    TOO_MANY_APEX_REQUESTS
    
    '''<remarks/>
    TOO_MANY_ENUM_VALUE
    
    '''<remarks/>
    TOO_MANY_POSSIBLE_USERS_EXIST
    
    '''<remarks/>
    TRANSFER_REQUIRES_READ
    
    '''<remarks/>
    UNABLE_TO_LOCK_ROW
    
    '''<remarks/>
    UNAVAILABLE_RECORDTYPE_EXCEPTION
    
    '''<remarks/>
    UNDELETE_FAILED
    
    '''<remarks/>
    UNKNOWN_EXCEPTION
    
    '''<remarks/>
    UNSPECIFIED_EMAIL_ADDRESS
    
    '''<remarks/>
    UNSUPPORTED_APEX_TRIGGER_OPERATON
    
    '''<remarks/>
    UNVERIFIED_SENDER_ADDRESS
    
    '''<remarks/>
    USER_OWNS_PORTAL_ACCOUNT_EXCEPTION
    
    '''<remarks/>
    USER_WITH_APEX_SHARES_EXCEPTION
    
    '''<remarks/>
    WEBLINK_SIZE_LIMIT_EXCEEDED
    
    '''<remarks/>
    WEBLINK_URL_INVALID
    
    '''<remarks/>
    WRONG_CONTROLLER_TYPE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum fieldType
    
    '''<remarks/>
    [string]
    
    '''<remarks/>
    picklist
    
    '''<remarks/>
    multipicklist
    
    '''<remarks/>
    combobox
    
    '''<remarks/>
    reference
    
    '''<remarks/>
    base64
    
    '''<remarks/>
    [boolean]
    
    '''<remarks/>
    currency
    
    '''<remarks/>
    textarea
    
    '''<remarks/>
    int
    
    '''<remarks/>
    [double]
    
    '''<remarks/>
    percent
    
    '''<remarks/>
    phone
    
    '''<remarks/>
    id
    
    '''<remarks/>
    [date]
    
    '''<remarks/>
    datetime
    
    '''<remarks/>
    time
    
    '''<remarks/>
    url
    
    '''<remarks/>
    email
    
    '''<remarks/>
    encryptedstring
    
    '''<remarks/>
    datacategorygroupreference
    
    '''<remarks/>
    location
    
    '''<remarks/>
    address
    
    '''<remarks/>
    anyType
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum layoutComponentType
    
    '''<remarks/>
    ReportChart
    
    '''<remarks/>
    Field
    
    '''<remarks/>
    Separator
    
    '''<remarks/>
    SControl
    
    '''<remarks/>
    EmptySpace
    
    '''<remarks/>
    VisualforcePage
    
    '''<remarks/>
    ExpandedLookup
    
    '''<remarks/>
    AuraComponent
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum soapType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("tns:ID")>  _
    tnsID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("xsd:base64Binary")>  _
    xsdbase64Binary
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("xsd:boolean")>  _
    xsdboolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("xsd:double")>  _
    xsddouble
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("xsd:int")>  _
    xsdint
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("xsd:string")>  _
    xsdstring
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("xsd:date")>  _
    xsddate
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("xsd:dateTime")>  _
    xsddateTime
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("xsd:time")>  _
    xsdtime
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("urn:location")>  _
    urnlocation
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("urn:address")>  _
    urnaddress
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("xsd:anyType")>  _
    xsdanyType
End Enum

''' <summary>
''' Has no XmlEnumAttribute on any member, so each value is written as its bare name; NetworkTabs,
''' for example, goes over the wire as the text NetworkTabs and is held in code as the Integer 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum AppMenuType
    ''' <summary>
    ''' As the first member, AppSwitcher has the value 0, which is also the default of any
    ''' AppMenuType variable or field, so an unassigned field serializes as AppSwitcher and cannot
    ''' be told apart from one set on purpose.
    ''' </summary>
    AppSwitcher
    Salesforce1
    ''' <summary>
    ''' Appended last, with value 2; adding new members after this one keeps the existing numbers
    ''' stable, while inserting before it would renumber it.
    ''' </summary>
    NetworkTabs
End Enum

''' <summary>
''' Three levels held as None = 0, DebugOnly = 1, Db = 2; any code that compares levels with
''' less-than or greater-than depends on this declaration order, not on the XML text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum DebugLevel
    ''' <summary>
    ''' Value 0 and therefore the default, so a DebugLevel that was never assigned reads and
    ''' serializes as None.
    ''' </summary>
    None
    DebugOnly
    ''' <summary>
    ''' Highest numeric value, 2; a test such as level &gt;= DebugOnly is true for DebugOnly and Db
    ''' only.
    ''' </summary>
    Db
End Enum

''' <summary>
''' Numbers rise as the names fall: Highest = 0, High = 1, Normal = 2, Low = 3, Lowest = 4, so p
''' &lt; Normal selects Highest and High, and sorting by value ascending puts the highest priority
''' first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum EmailPriority
    ''' <summary>
    ''' Being value 0, Highest is what an unassigned EmailPriority holds, so a field that is never
    ''' set is written as Highest rather than Normal.
    ''' </summary>
    Highest
    High
    ''' <summary>
    ''' Value 2, the middle of the five levels; it is not the default, so code that wants Normal
    ''' must assign it explicitly.
    ''' </summary>
    Normal
    Low
    ''' <summary>
    ''' Value 4, the largest; adding a lower level belongs after this line to keep the existing
    ''' numbers.
    ''' </summary>
    Lowest
End Enum

''' <summary>
''' Bound to the fault namespace and separate from StatusCode, even though many names appear in
''' both, such as DUPLICATE_VALUE, INVALID_FIELD and MALFORMED_ID. Their numbers differ:
''' ExceptionCode.DUPLICATE_VALUE is 25 while StatusCode.DUPLICATE_VALUE is 53, and converting 25 by
''' integer cast yields StatusCode.CANT_DISABLE_CORP_CURRENCY. Any mapping between the two must
''' therefore go through the name, for example [Enum].Parse on the ToString text. Members are
''' consecutive from 0, and there are 132 of them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Public Enum ExceptionCode
    ''' <summary>
    ''' Value 0, so an ExceptionCode field that was never assigned reads as
    ''' APEX_TRIGGER_COUPLING_LIMIT instead of signalling that no code was given.
    ''' </summary>
    APEX_TRIGGER_COUPLING_LIMIT
    API_CURRENTLY_DISABLED
    API_DISABLED_FOR_ORG
    ARGUMENT_OBJECT_PARSE_ERROR
    BATCH_PROCESSING_HALTED
    CANNOT_DELETE_OWNER
    ''' <summary>
    ''' This member and the next differ only in STANDADRD versus STANDARD, with values 6 and 7. Each
    ''' matches only its own exact text, so merging them or renaming either one makes the other
    ''' spelling unreadable.
    ''' </summary>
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
    ''' <summary>
    ''' The same name in StatusCode has the value 37, while here it is 17, another case where the
    ''' shared name does not imply a shared number.
    ''' </summary>
    CUSTOM_METADATA_LIMIT_EXCEEDED
    DATACLOUD_API_CLIENT_EXCEPTION
    DATACLOUD_API_DISABLED_EXCEPTION
    DATACLOUD_API_SERVER_BUSY_EXCEPTION
    DATACLOUD_API_SERVER_EXCEPTION
    DATACLOUD_API_TIMEOUT_EXCEPTION
    DATACLOUD_API_UNAVAILABLE
    DUPLICATE_ARGUMENT_VALUE
    ''' <summary>
    ''' Value 25; the matching StatusCode member is 53, which is why numeric casts between the two
    ''' enums give wrong results.
    ''' </summary>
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
    ''' <summary>
    ''' Value 75 here. The same text is also a StatusCode member, but the serializer picks the enum
    ''' type from the field that holds it, not from the text.
    ''' </summary>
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
    ''' <summary>
    ''' Value 107, computed by counting from APEX_TRIGGER_COUPLING_LIMIT at 0; inserting any member
    ''' above this one changes it.
    ''' </summary>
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
    ''' <summary>
    ''' The last member, with value 131. New codes added after it leave every existing number
    ''' unchanged, while inserting them alphabetically renumbers all later members.
    ''' </summary>
    XML_PARSER_ERROR
End Enum

''' <summary>
''' Member names are upper case and XML matching is case-sensitive, so only the texts SMALL, MEDIUM
''' and LARGE deserialize; a value such as small makes reading fail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum ReportChartSize
    ''' <summary>
    ''' Value 0 and the default, so an unset ReportChartSize is written as SMALL.
    ''' </summary>
    SMALL
    MEDIUM
    ''' <summary>
    ''' Value 2; comparisons like size &gt; MEDIUM are true only for LARGE because of the
    ''' declaration order.
    ''' </summary>
    LARGE
End Enum

''' <summary>
''' Not marked with FlagsAttribute, so members are single choices, not bits. Read Or Edit evaluates
''' to 1 (Edit), and Edit Or All gives 3, which has no member name, so the serializer cannot write
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Enum ShareAccessLevel
    ''' <summary>
    ''' Value 0, the default; an unassigned ShareAccessLevel serializes as Read, indistinguishable
    ''' from an explicit Read.
    ''' </summary>
    Read
    ''' <summary>
    ''' Value 1; code ranking access with greater-than comparisons relies on Edit sitting between
    ''' Read and All.
    ''' </summary>
    Edit
    ''' <summary>
    ''' Value 2, the largest. It is a separate member name, not a combination of Read and Edit.
    ''' </summary>
    All
End Enum
