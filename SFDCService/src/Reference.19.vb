' Declares the XML-serializable enumerations exchanged under the enterprise SOAP namespace: error
' status codes, field data types, layout component kinds and the SOAP wire types of fields. Each
' enum carries an XmlType attribute, so XmlSerializer reads and writes it under that namespace.
' Values are written as text, not as numbers. Because the wire form is the member name or its
' XmlEnum text, renaming a member changes what is sent and accepted, while reordering members
' changes only their underlying integers. Option Strict Off lets callers assign an Integer to
' these enums without an explicit conversion.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Status codes are matched by name. Incoming text must equal a member name exactly, case included,
''' or XmlSerializer throws an InvalidOperationException while deserializing.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Enum StatusCode
    ''' <summary>
    ''' None of the members has an explicit value, so they are numbered from 0 in declaration order:
    ''' ALL_OR_NONE_OPERATION_ROLLED_BACK is 0 and ALREADY_IN_PROCESS is 1. Inserting a member
    ''' shifts the value of every later one.
    ''' </summary>
    ALL_OR_NONE_OPERATION_ROLLED_BACK
    ALREADY_IN_PROCESS
    ASSIGNEE_TYPE_REQUIRED
    BAD_CUSTOM_ENTITY_PARENT_DOMAIN
    BCC_NOT_ALLOWED_IF_BCC_COMPLIANCE_ENABLED
    CANNOT_CASCADE_PRODUCT_ACTIVE
    CANNOT_CHANGE_FIELD_TYPE_OF_APEX_REFERENCED_FIELD
    CANNOT_CHANGE_FIELD_TYPE_OF_REFERENCED_FIELD
    CANNOT_CREATE_ANOTHER_MANAGED_PACKAGE
    CANNOT_DEACTIVATE_DIVISION
    CANNOT_DELETE_LAST_DATED_CONVERSION_RATE
    CANNOT_DELETE_MANAGED_OBJECT
    CANNOT_DISABLE_LAST_ADMIN
    CANNOT_ENABLE_IP_RESTRICT_REQUESTS
    CANNOT_EXECUTE_FLOW_TRIGGER
    CANNOT_FREEZE_SELF
    CANNOT_INSERT_UPDATE_ACTIVATE_ENTITY
    CANNOT_MODIFY_MANAGED_OBJECT
    CANNOT_PASSWORD_LOCKOUT
    CANNOT_RENAME_APEX_REFERENCED_FIELD
    CANNOT_RENAME_APEX_REFERENCED_OBJECT
    CANNOT_RENAME_REFERENCED_FIELD
    CANNOT_RENAME_REFERENCED_OBJECT
    CANNOT_REPARENT_RECORD
    CANNOT_UPDATE_CONVERTED_LEAD
    CANT_DISABLE_CORP_CURRENCY
    CANT_UNSET_CORP_CURRENCY
    CHILD_SHARE_FAILS_PARENT
    CIRCULAR_DEPENDENCY
    COLLISION_DETECTED
    COMMUNITY_NOT_ACCESSIBLE
    CUSTOM_APEX_ERROR
    CUSTOM_CLOB_FIELD_LIMIT_EXCEEDED
    CUSTOM_ENTITY_OR_FIELD_LIMIT
    CUSTOM_FIELD_INDEX_LIMIT_EXCEEDED
    CUSTOM_INDEX_EXISTS
    CUSTOM_LINK_LIMIT_EXCEEDED
    CUSTOM_METADATA_LIMIT_EXCEEDED
    CUSTOM_TAB_LIMIT_EXCEEDED
    DELETE_FAILED
    DELETE_OPERATION_TOO_LARGE
    DELETE_REQUIRED_ON_CASCADE
    DEPENDENCY_EXISTS
    ''' <summary>
    ''' DUPLICATES_DETECTED sorts before DUPLICATE_CASE_SOLUTION because the list is alphabetical
    ''' with the underscore ranking after letters. The position affects only the integer value, not
    ''' the serialized text.
    ''' </summary>
    DUPLICATES_DETECTED
    DUPLICATE_CASE_SOLUTION
    DUPLICATE_COMM_NICKNAME
    DUPLICATE_CUSTOM_ENTITY_DEFINITION
    DUPLICATE_CUSTOM_TAB_MOTIF
    DUPLICATE_DEVELOPER_NAME
    DUPLICATE_EXTERNAL_ID
    DUPLICATE_MASTER_LABEL
    DUPLICATE_SENDER_DISPLAY_NAME
    DUPLICATE_USERNAME
    DUPLICATE_VALUE
    EMAIL_NOT_PROCESSED_DUE_TO_PRIOR_ERROR
    EMPTY_SCONTROL_FILE_NAME
    ENTITY_FAILED_IFLASTMODIFIED_ON_UPDATE
    ENTITY_IS_ARCHIVED
    ENTITY_IS_DELETED
    ENTITY_IS_LOCKED
    ENVIRONMENT_HUB_MEMBERSHIP_CONFLICT
    ENVIRONMENT_HUB_MEMBERSHIP_ERROR_JOINING_HUB
    ENVIRONMENT_HUB_MEMBERSHIP_USER_ALREADY_IN_HUB
    ENVIRONMENT_HUB_MEMBERSHIP_USER_NOT_ORG_ADMIN
    ERROR_IN_MAILER
    FAILED_ACTIVATION
    FIELD_CUSTOM_VALIDATION_EXCEPTION
    FIELD_FILTER_VALIDATION_EXCEPTION
    FIELD_INTEGRITY_EXCEPTION
    FILTERED_LOOKUP_LIMIT_EXCEEDED
    HTML_FILE_UPLOAD_NOT_ALLOWED
    IMAGE_TOO_LARGE
    INACTIVE_OWNER_OR_USER
    INSUFFICIENT_ACCESS_ON_CROSS_REFERENCE_ENTITY
    INSUFFICIENT_ACCESS_OR_READONLY
    INVALID_ACCESS_LEVEL
    INVALID_ARGUMENT_TYPE
    INVALID_ASSIGNEE_TYPE
    INVALID_ASSIGNMENT_RULE
    INVALID_BATCH_OPERATION
    INVALID_CONTENT_TYPE
    INVALID_CREDIT_CARD_INFO
    INVALID_CROSS_REFERENCE_KEY
    INVALID_CROSS_REFERENCE_TYPE_FOR_FIELD
    INVALID_CURRENCY_CONV_RATE
    INVALID_CURRENCY_CORP_RATE
    INVALID_CURRENCY_ISO
    INVALID_DATA_CATEGORY_GROUP_REFERENCE
    INVALID_DATA_URI
    INVALID_EMAIL_ADDRESS
    INVALID_EMPTY_KEY_OWNER
    INVALID_FIELD
    INVALID_FIELD_FOR_INSERT_UPDATE
    INVALID_FIELD_WHEN_USING_TEMPLATE
    INVALID_FILTER_ACTION
    INVALID_GOOGLE_DOCS_URL
    INVALID_ID_FIELD
    INVALID_INET_ADDRESS
    INVALID_LINEITEM_CLONE_STATE
    INVALID_MASTER_OR_TRANSLATED_SOLUTION
    INVALID_MESSAGE_ID_REFERENCE
    INVALID_OAUTH_URL
    INVALID_OPERATION
    INVALID_OPERATOR
    INVALID_OR_NULL_FOR_RESTRICTED_PICKLIST
    INVALID_OWNER
    INVALID_PACKAGE_VERSION
    INVALID_PARTNER_NETWORK_STATUS
    INVALID_PERSON_ACCOUNT_OPERATION
    INVALID_QUERY_LOCATOR
    INVALID_READ_ONLY_USER_DML
    INVALID_SAVE_AS_ACTIVITY_FLAG
    INVALID_SESSION_ID
    INVALID_SETUP_OWNER
    INVALID_SIGNUP_COUNTRY
    INVALID_SITE_DELETE_EXCEPTION
    INVALID_SITE_FILE_IMPORTED_EXCEPTION
    INVALID_SITE_FILE_TYPE_EXCEPTION
    INVALID_STATUS
    INVALID_SUBDOMAIN
    INVALID_TYPE
    INVALID_TYPE_FOR_OPERATION
    INVALID_TYPE_ON_FIELD_IN_RECORD
    IP_RANGE_LIMIT_EXCEEDED
    JIGSAW_IMPORT_LIMIT_EXCEEDED
    LICENSE_LIMIT_EXCEEDED
    LIGHT_PORTAL_USER_EXCEPTION
    LIMIT_EXCEEDED
    MALFORMED_ID
    MANAGER_NOT_DEFINED
    MASSMAIL_RETRY_LIMIT_EXCEEDED
    MASS_MAIL_LIMIT_EXCEEDED
    MATCH_DEFINITION_ERROR
    MATCH_OPERATION_ERROR
    MATCH_OPERATION_INVALID_ENGINE_ERROR
    MATCH_OPERATION_UNKNOWN_ENGINE_ERROR
    MATCH_OPERATION_UNKNOWN_RULE_ERROR
    MATCH_RUNTIME_ERROR
    MAXIMUM_CCEMAILS_EXCEEDED
    MAXIMUM_DASHBOARD_COMPONENTS_EXCEEDED
    MAXIMUM_HIERARCHY_LEVELS_REACHED
    MAXIMUM_SIZE_OF_ATTACHMENT
    MAXIMUM_SIZE_OF_DOCUMENT
    MAX_ACTIONS_PER_RULE_EXCEEDED
    MAX_ACTIVE_RULES_EXCEEDED
    MAX_APPROVAL_STEPS_EXCEEDED
    MAX_FORMULAS_PER_RULE_EXCEEDED
    MAX_RULES_EXCEEDED
    MAX_RULE_ENTRIES_EXCEEDED
    ''' <summary>
    ''' The spelling of this member is its wire text, so it must stay exactly as written to match
    ''' values sent by the service.
    ''' </summary>
    MAX_TASK_DESCRIPTION_EXCEEEDED
    MAX_TM_RULES_EXCEEDED
    MAX_TM_RULE_ITEMS_EXCEEDED
    MERGE_FAILED
    MISSING_ARGUMENT
    MIXED_DML_OPERATION
    NONUNIQUE_SHIPPING_ADDRESS
    NO_APPLICABLE_PROCESS
    NO_ATTACHMENT_PERMISSION
    NO_INACTIVE_DIVISION_MEMBERS
    NO_MASS_MAIL_PERMISSION
    NO_SUCH_USER_EXISTS
    NUMBER_OUTSIDE_VALID_RANGE
    NUM_HISTORY_FIELDS_BY_SOBJECT_EXCEEDED
    OPTED_OUT_OF_MASS_MAIL
    OP_WITH_INVALID_USER_TYPE_EXCEPTION
    PACKAGE_LICENSE_REQUIRED
    PACKAGING_API_INSTALL_FAILED
    PACKAGING_API_UNINSTALL_FAILED
    PORTAL_NO_ACCESS
    PORTAL_USER_ALREADY_EXISTS_FOR_CONTACT
    PRIVATE_CONTACT_ON_ASSET
    QUERY_TIMEOUT
    RECORD_IN_USE_BY_WORKFLOW
    REQUEST_RUNNING_TOO_LONG
    REQUIRED_FEATURE_MISSING
    REQUIRED_FIELD_MISSING
    SELF_REFERENCE_FROM_FLOW
    SELF_REFERENCE_FROM_TRIGGER
    SHARE_NEEDED_FOR_CHILD_OWNER
    SINGLE_EMAIL_LIMIT_EXCEEDED
    STANDARD_PRICE_NOT_DEFINED
    STORAGE_LIMIT_EXCEEDED
    STRING_TOO_LONG
    SUBDOMAIN_IN_USE
    TABSET_LIMIT_EXCEEDED
    TEMPLATE_NOT_ACTIVE
    TEMPLATE_NOT_FOUND
    TERRITORY_REALIGN_IN_PROGRESS
    TEXT_DATA_OUTSIDE_SUPPORTED_CHARSET
    TOO_MANY_APEX_REQUESTS
    TOO_MANY_ENUM_VALUE
    TOO_MANY_POSSIBLE_USERS_EXIST
    TRANSFER_REQUIRES_READ
    UNABLE_TO_LOCK_ROW
    UNAVAILABLE_RECORDTYPE_EXCEPTION
    UNDELETE_FAILED
    UNKNOWN_EXCEPTION
    UNSPECIFIED_EMAIL_ADDRESS
    ''' <summary>
    ''' As with other members, the identifier is the serialized string, so changing its spelling
    ''' would break deserialization of that code.
    ''' </summary>
    UNSUPPORTED_APEX_TRIGGER_OPERATON
    UNVERIFIED_SENDER_ADDRESS
    USER_OWNS_PORTAL_ACCOUNT_EXCEPTION
    USER_WITH_APEX_SHARES_EXCEPTION
    WEBLINK_SIZE_LIMIT_EXCEEDED
    WEBLINK_URL_INVALID
    ''' <summary>
    ''' WRONG_CONTROLLER_TYPE is the last member and holds the highest value. Appending new codes
    ''' after it keeps every existing value stable.
    ''' </summary>
    WRONG_CONTROLLER_TYPE
End Enum

''' <summary>
''' Field data types serialize as the member name in the case written here, for example datetime or
''' anyType.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Enum fieldType
    ''' <summary>
    ''' The brackets escape the VB keyword String and are not part of the name, so this member
    ''' serializes as "string". The same holds for [boolean], [double] and [date].
    ''' </summary>
    [string]
    picklist
    multipicklist
    combobox
    reference
    base64
    [boolean]
    currency
    textarea
    ''' <summary>
    ''' int is not a VB keyword (Integer is), so it needs no brackets and still serializes as "int".
    ''' </summary>
    int
    [double]
    percent
    phone
    id
    [date]
    datetime
    time
    url
    email
    encryptedstring
    datacategorygroupreference
    location
    address
    ''' <summary>
    ''' anyType is the last member, with value 23.
    ''' </summary>
    anyType
End Enum

''' <summary>
''' Layout component kinds are PascalCase and serialize exactly as written. "ReportChart" maps to
''' value 0 and "AuraComponent" to value 7.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Enum layoutComponentType
    ReportChart
    Field
    Separator
    SControl
    EmptySpace
    VisualforcePage
    ExpandedLookup
    AuraComponent
End Enum

''' <summary>
''' Identifiers cannot contain a colon, so each member name drops the prefix separator. The XmlEnum
''' attribute on each member supplies the exact prefixed text used on the wire.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Enum soapType
    
    ''' <summary>
    ''' tnsID reads and writes as the literal text "tns:ID". Enum text is compared as a plain
    ''' string, so the same type written with a different prefix would not match.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("tns:ID")>  _
    tnsID
    
    <System.Xml.Serialization.XmlEnumAttribute("xsd:base64Binary")>  _
    xsdbase64Binary
    
    <System.Xml.Serialization.XmlEnumAttribute("xsd:boolean")>  _
    xsdboolean
    
    <System.Xml.Serialization.XmlEnumAttribute("xsd:double")>  _
    xsddouble
    
    <System.Xml.Serialization.XmlEnumAttribute("xsd:int")>  _
    xsdint
    
    <System.Xml.Serialization.XmlEnumAttribute("xsd:string")>  _
    xsdstring
    
    <System.Xml.Serialization.XmlEnumAttribute("xsd:date")>  _
    xsddate
    
    <System.Xml.Serialization.XmlEnumAttribute("xsd:dateTime")>  _
    xsddateTime
    
    <System.Xml.Serialization.XmlEnumAttribute("xsd:time")>  _
    xsdtime
    
    ''' <summary>
    ''' The location and address types use the "urn:" prefix rather than "xsd:", parallel to the
    ''' location and address members of fieldType.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("urn:location")>  _
    urnlocation
    
    <System.Xml.Serialization.XmlEnumAttribute("urn:address")>  _
    urnaddress
    
    ''' <summary>
    ''' xsdanyType is the last of the twelve members, with value 11.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("xsd:anyType")>  _
    xsdanyType
End Enum
