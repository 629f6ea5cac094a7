' Holds one PermissionSet record in the shape XmlSerializer reads and writes for the
' urn:sobject.enterprise.soap.sforce.com namespace, on top of whatever sObject supplies. Every
' value lives in a private field reached only through a public property: the getter returns the
' field unchanged, and the setter stores the new value and then passes the property's own name to
' RaisePropertyChanged. Reference members (strings, User, Profile, UserLicense and QueryResult)
' are written whenever the record is serialized, as nil when Nothing, while each Nullable date or
' Boolean is written only while its companion Specified property is True. Nothing in the class
' links one property to another, so callers must set a value and its Specified flag, or an object
' and its id string, themselves, and the order of those calls decides what listeners see in
' between. Within this class, element sequence in the XML comes from the Order numbers 0 to 110,
' not from declaration order.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel



''' <summary>
''' PermissionSet is one sObject record carried by XmlSerializer. Each public property maps to
''' one child element, and each setter raises a change notification so the record can sit behind
''' Windows Forms bindings. XmlTypeAttribute gives no TypeName, so the class name itself is the
''' schema type name in the urn:sobject.enterprise.soap.sforce.com namespace, and renaming the
''' class changes the type name written to the XML. DesignerCategory("code") opens the file as
''' code rather than in a designer. DebuggerStepThrough makes the debugger step over these
''' accessors. Serializable lets the runtime formatters copy the record field by field, which
''' bypasses the setters, so no notification fires during such a copy.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class PermissionSet
    Inherits sObject
    
    ''' <summary>
    ''' In this class the fields are written only by their property setters, so every change
    ''' made through the class passes a notification. The fields have no initialisers: a new
    ''' PermissionSet starts with every reference and Nullable value at Nothing and every
    ''' Specified flag at False.
    ''' </summary>
    Private assignmentsField As QueryResult
    
    ''' <summary>
    ''' The User object and the createdByIdField string are stored separately. Nothing here
    ''' keeps them in step, so they can disagree.
    ''' </summary>
    Private createdByField As User
    
    ''' <summary>
    ''' Holds whatever string CreatedById was last given. Nothing checks its length or format, so ""
    ''' or an id that matches no user is stored and later sent as is.
    ''' </summary>
    Private createdByIdField As String
    
    ''' <summary>
    ''' A Nullable(Of Date) paired with a Boolean field. The two are independent, and both must
    ''' be set for the date to be written.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False, so CreatedDate is left out of outgoing XML until something sets
    ''' CreatedDateSpecified, however the date itself is set.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backing store for Description. The setter keeps the exact string, with surrounding spaces
    ''' and any length, because nothing here trims or truncates.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Backing store for FieldPerms. It stays Nothing until a setter or the XML reader assigns it,
    ''' and while Nothing the element is still written, as nil.
    ''' </summary>
    Private fieldPermsField As QueryResult
    
    ''' <summary>
    ''' isOwnedByProfileField can hold True, False or Nothing. The Specified field that follows
    ''' decides whether any of the three reaches the XML.
    ''' </summary>
    Private isOwnedByProfileField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Gate for isOwnedByProfileField. Reading XML that contains IsOwnedByProfile leaves this True,
    ''' so writing that same record back sends the element again without any extra step.
    ''' </summary>
    Private isOwnedByProfileFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backing store for Label. It is independent of nameField, so Label and Name can hold
    ''' different strings, or one can be Nothing while the other is set.
    ''' </summary>
    Private labelField As String
    
    ''' <summary>
    ''' Holds the User assigned to LastModifiedBy. This class never derives lastModifiedByIdField
    ''' from it, nor it from the id.
    ''' </summary>
    Private lastModifiedByField As User
    
    ''' <summary>
    ''' Id string beside lastModifiedByField. Like createdByIdField it has no Specified partner, so
    ''' Nothing here is written as nil rather than left out.
    ''' </summary>
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Modification time as a Nullable(Of Date). Nothing means no value was read or set, which is a
    ''' different state from a Date such as Date.MinValue.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Gate for lastModifiedDateField. It is False by default, so a record built in code sends no
    ''' LastModifiedDate even after the date is filled in.
    ''' </summary>
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backing store for Name. No check for empty or duplicate names happens anywhere in this
    ''' class.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' Backing store for NamespacePrefix. It is kept apart from nameField, and nothing here joins
    ''' the two into one qualified name.
    ''' </summary>
    Private namespacePrefixField As String
    
    ''' <summary>
    ''' Backing store for ObjectPerms. Like assignmentsField and fieldPermsField it is a QueryResult
    ''' slot with no Specified gate.
    ''' </summary>
    Private objectPermsField As QueryResult
    
    ''' <summary>
    ''' From here the permissions fields come in pairs: a Nullable(Of Boolean) value followed by
    ''' its FieldSpecified Boolean. Each pair starts as Nothing and False, so a fresh record
    ''' sends no permission flags at all.
    ''' </summary>
    Private permissionsApiEnabledField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Partner of permissionsApiEnabledField and the model for every pair below: the Nullable field
    ''' says what to send, and this Boolean says whether to send it at all.
    ''' </summary>
    Private permissionsApiEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' Three states matter here. Once the partner flag is set, True and False are sent as
    ''' themselves and Nothing is sent as nil.
    ''' </summary>
    Private permissionsApiUserOnlyField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Default False. It affects output only through PermissionsApiUserOnlySpecified, which
    ''' XmlSerializer reads before deciding whether to write the value.
    ''' </summary>
    Private permissionsApiUserOnlyFieldSpecified As Boolean
    
    Private permissionsAssignTopicsField As System.Nullable(Of Boolean)
    
    Private permissionsAssignTopicsFieldSpecified As Boolean
    
    Private permissionsAuthorApexField As System.Nullable(Of Boolean)
    
    Private permissionsAuthorApexFieldSpecified As Boolean
    
    Private permissionsBulkApiHardDeleteField As System.Nullable(Of Boolean)
    
    Private permissionsBulkApiHardDeleteFieldSpecified As Boolean
    
    Private permissionsCanInsertFeedSystemFieldsField As System.Nullable(Of Boolean)
    
    Private permissionsCanInsertFeedSystemFieldsFieldSpecified As Boolean
    
    Private permissionsCanUseNewDashboardBuilderField As System.Nullable(Of Boolean)
    
    Private permissionsCanUseNewDashboardBuilderFieldSpecified As Boolean
    
    Private permissionsChatterFileLinkField As System.Nullable(Of Boolean)
    
    Private permissionsChatterFileLinkFieldSpecified As Boolean
    
    Private permissionsChatterInternalUserField As System.Nullable(Of Boolean)
    
    Private permissionsChatterInternalUserFieldSpecified As Boolean
    
    Private permissionsChatterInviteExternalUsersField As System.Nullable(Of Boolean)
    
    Private permissionsChatterInviteExternalUsersFieldSpecified As Boolean
    
    Private permissionsChatterOwnGroupsField As System.Nullable(Of Boolean)
    
    Private permissionsChatterOwnGroupsFieldSpecified As Boolean
    
    Private permissionsConnectOrgToEnvironmentHubField As System.Nullable(Of Boolean)
    
    Private permissionsConnectOrgToEnvironmentHubFieldSpecified As Boolean
    
    Private permissionsContentAdministratorField As System.Nullable(Of Boolean)
    
    Private permissionsContentAdministratorFieldSpecified As Boolean
    
    Private permissionsConvertLeadsField As System.Nullable(Of Boolean)
    
    Private permissionsConvertLeadsFieldSpecified As Boolean
    
    Private permissionsCreateCustomizeFiltersField As System.Nullable(Of Boolean)
    
    Private permissionsCreateCustomizeFiltersFieldSpecified As Boolean
    
    Private permissionsCreatePackagingField As System.Nullable(Of Boolean)
    
    Private permissionsCreatePackagingFieldSpecified As Boolean
    
    Private permissionsCreateTopicsField As System.Nullable(Of Boolean)
    
    Private permissionsCreateTopicsFieldSpecified As Boolean
    
    Private permissionsCreateWorkspacesField As System.Nullable(Of Boolean)
    
    Private permissionsCreateWorkspacesFieldSpecified As Boolean
    
    Private permissionsCustomMobileAppsAccessField As System.Nullable(Of Boolean)
    
    Private permissionsCustomMobileAppsAccessFieldSpecified As Boolean
    
    Private permissionsCustomSidebarOnAllPagesField As System.Nullable(Of Boolean)
    
    Private permissionsCustomSidebarOnAllPagesFieldSpecified As Boolean
    
    Private permissionsCustomizeApplicationField As System.Nullable(Of Boolean)
    
    Private permissionsCustomizeApplicationFieldSpecified As Boolean
    
    Private permissionsDelegatedPortalUserAdminField As System.Nullable(Of Boolean)
    
    Private permissionsDelegatedPortalUserAdminFieldSpecified As Boolean
    
    Private permissionsDeleteTopicsField As System.Nullable(Of Boolean)
    
    Private permissionsDeleteTopicsFieldSpecified As Boolean
    
    Private permissionsDistributeFromPersWkspField As System.Nullable(Of Boolean)
    
    Private permissionsDistributeFromPersWkspFieldSpecified As Boolean
    
    Private permissionsEditCaseCommentsField As System.Nullable(Of Boolean)
    
    Private permissionsEditCaseCommentsFieldSpecified As Boolean
    
    Private permissionsEditEventField As System.Nullable(Of Boolean)
    
    Private permissionsEditEventFieldSpecified As Boolean
    
    Private permissionsEditOppLineItemUnitPriceField As System.Nullable(Of Boolean)
    
    Private permissionsEditOppLineItemUnitPriceFieldSpecified As Boolean
    
    Private permissionsEditPublicDocumentsField As System.Nullable(Of Boolean)
    
    Private permissionsEditPublicDocumentsFieldSpecified As Boolean
    
    Private permissionsEditReadonlyFieldsField As System.Nullable(Of Boolean)
    
    Private permissionsEditReadonlyFieldsFieldSpecified As Boolean
    
    Private permissionsEditReportsField As System.Nullable(Of Boolean)
    
    Private permissionsEditReportsFieldSpecified As Boolean
    
    Private permissionsEditTaskField As System.Nullable(Of Boolean)
    
    Private permissionsEditTaskFieldSpecified As Boolean
    
    Private permissionsEditTopicsField As System.Nullable(Of Boolean)
    
    Private permissionsEditTopicsFieldSpecified As Boolean
    
    Private permissionsEmailAdministrationField As System.Nullable(Of Boolean)
    
    Private permissionsEmailAdministrationFieldSpecified As Boolean
    
    Private permissionsEmailTemplateManagementField As System.Nullable(Of Boolean)
    
    Private permissionsEmailTemplateManagementFieldSpecified As Boolean
    
    Private permissionsEnableNotificationsField As System.Nullable(Of Boolean)
    
    Private permissionsEnableNotificationsFieldSpecified As Boolean
    
    Private permissionsFlowUFLRequiredField As System.Nullable(Of Boolean)
    
    Private permissionsFlowUFLRequiredFieldSpecified As Boolean
    
    Private permissionsForceTwoFactorField As System.Nullable(Of Boolean)
    
    Private permissionsForceTwoFactorFieldSpecified As Boolean
    
    Private permissionsIdentityConnectField As System.Nullable(Of Boolean)
    
    Private permissionsIdentityConnectFieldSpecified As Boolean
    
    Private permissionsIdentityEnabledField As System.Nullable(Of Boolean)
    
    Private permissionsIdentityEnabledFieldSpecified As Boolean
    
    Private permissionsImportLeadsField As System.Nullable(Of Boolean)
    
    Private permissionsImportLeadsFieldSpecified As Boolean
    
    Private permissionsInboundMigrationToolsUserField As System.Nullable(Of Boolean)
    
    Private permissionsInboundMigrationToolsUserFieldSpecified As Boolean
    
    Private permissionsInstallPackagingField As System.Nullable(Of Boolean)
    
    Private permissionsInstallPackagingFieldSpecified As Boolean
    
    Private permissionsManageAnalyticSnapshotsField As System.Nullable(Of Boolean)
    
    Private permissionsManageAnalyticSnapshotsFieldSpecified As Boolean
    
    Private permissionsManageAuthProvidersField As System.Nullable(Of Boolean)
    
    Private permissionsManageAuthProvidersFieldSpecified As Boolean
    
    Private permissionsManageBusinessHourHolidaysField As System.Nullable(Of Boolean)
    
    Private permissionsManageBusinessHourHolidaysFieldSpecified As Boolean
    
    Private permissionsManageCallCentersField As System.Nullable(Of Boolean)
    
    Private permissionsManageCallCentersFieldSpecified As Boolean
    
    Private permissionsManageCasesField As System.Nullable(Of Boolean)
    
    Private permissionsManageCasesFieldSpecified As Boolean
    
    Private permissionsManageCategoriesField As System.Nullable(Of Boolean)
    
    Private permissionsManageCategoriesFieldSpecified As Boolean
    
    Private permissionsManageChatterMessagesField As System.Nullable(Of Boolean)
    
    Private permissionsManageChatterMessagesFieldSpecified As Boolean
    
    Private permissionsManageContentPermissionsField As System.Nullable(Of Boolean)
    
    Private permissionsManageContentPermissionsFieldSpecified As Boolean
    
    Private permissionsManageContentPropertiesField As System.Nullable(Of Boolean)
    
    Private permissionsManageContentPropertiesFieldSpecified As Boolean
    
    Private permissionsManageContentTypesField As System.Nullable(Of Boolean)
    
    Private permissionsManageContentTypesFieldSpecified As Boolean
    
    Private permissionsManageCssUsersField As System.Nullable(Of Boolean)
    
    Private permissionsManageCssUsersFieldSpecified As Boolean
    
    Private permissionsManageCustomReportTypesField As System.Nullable(Of Boolean)
    
    Private permissionsManageCustomReportTypesFieldSpecified As Boolean
    
    Private permissionsManageDashboardsField As System.Nullable(Of Boolean)
    
    Private permissionsManageDashboardsFieldSpecified As Boolean
    
    Private permissionsManageDataCategoriesField As System.Nullable(Of Boolean)
    
    Private permissionsManageDataCategoriesFieldSpecified As Boolean
    
    Private permissionsManageDataIntegrationsField As System.Nullable(Of Boolean)
    
    Private permissionsManageDataIntegrationsFieldSpecified As Boolean
    
    Private permissionsManageEmailClientConfigField As System.Nullable(Of Boolean)
    
    Private permissionsManageEmailClientConfigFieldSpecified As Boolean
    
    Private permissionsManageInteractionField As System.Nullable(Of Boolean)
    
    Private permissionsManageInteractionFieldSpecified As Boolean
    
    Private permissionsManageLeadsField As System.Nullable(Of Boolean)
    
    Private permissionsManageLeadsFieldSpecified As Boolean
    
    Private permissionsManageMobileField As System.Nullable(Of Boolean)
    
    Private permissionsManageMobileFieldSpecified As Boolean
    
    Private permissionsManageNetworksField As System.Nullable(Of Boolean)
    
    Private permissionsManageNetworksFieldSpecified As Boolean
    
    Private permissionsManageRemoteAccessField As System.Nullable(Of Boolean)
    
    Private permissionsManageRemoteAccessFieldSpecified As Boolean
    
    Private permissionsManageSolutionsField As System.Nullable(Of Boolean)
    
    Private permissionsManageSolutionsFieldSpecified As Boolean
    
    Private permissionsManageUsersField As System.Nullable(Of Boolean)
    
    Private permissionsManageUsersFieldSpecified As Boolean
    
    Private permissionsMassInlineEditField As System.Nullable(Of Boolean)
    
    Private permissionsMassInlineEditFieldSpecified As Boolean
    
    Private permissionsModerateChatterField As System.Nullable(Of Boolean)
    
    Private permissionsModerateChatterFieldSpecified As Boolean
    
    Private permissionsModifyAllDataField As System.Nullable(Of Boolean)
    
    Private permissionsModifyAllDataFieldSpecified As Boolean
    
    Private permissionsNewReportBuilderField As System.Nullable(Of Boolean)
    
    Private permissionsNewReportBuilderFieldSpecified As Boolean
    
    Private permissionsOutboundMigrationToolsUserField As System.Nullable(Of Boolean)
    
    Private permissionsOutboundMigrationToolsUserFieldSpecified As Boolean
    
    Private permissionsPasswordNeverExpiresField As System.Nullable(Of Boolean)
    
    Private permissionsPasswordNeverExpiresFieldSpecified As Boolean
    
    Private permissionsPortalSuperUserField As System.Nullable(Of Boolean)
    
    Private permissionsPortalSuperUserFieldSpecified As Boolean
    
    Private permissionsPublishPackagingField As System.Nullable(Of Boolean)
    
    Private permissionsPublishPackagingFieldSpecified As Boolean
    
    Private permissionsResetPasswordsField As System.Nullable(Of Boolean)
    
    Private permissionsResetPasswordsFieldSpecified As Boolean
    
    Private permissionsRunFlowField As System.Nullable(Of Boolean)
    
    Private permissionsRunFlowFieldSpecified As Boolean
    
    Private permissionsRunReportsField As System.Nullable(Of Boolean)
    
    Private permissionsRunReportsFieldSpecified As Boolean
    
    Private permissionsScheduleJobField As System.Nullable(Of Boolean)
    
    Private permissionsScheduleJobFieldSpecified As Boolean
    
    Private permissionsScheduleReportsField As System.Nullable(Of Boolean)
    
    Private permissionsScheduleReportsFieldSpecified As Boolean
    
    Private permissionsSendSitRequestsField As System.Nullable(Of Boolean)
    
    Private permissionsSendSitRequestsFieldSpecified As Boolean
    
    Private permissionsSolutionImportField As System.Nullable(Of Boolean)
    
    Private permissionsSolutionImportFieldSpecified As Boolean
    
    Private permissionsTransferAnyCaseField As System.Nullable(Of Boolean)
    
    Private permissionsTransferAnyCaseFieldSpecified As Boolean
    
    Private permissionsTransferAnyEntityField As System.Nullable(Of Boolean)
    
    Private permissionsTransferAnyEntityFieldSpecified As Boolean
    
    Private permissionsTransferAnyLeadField As System.Nullable(Of Boolean)
    
    Private permissionsTransferAnyLeadFieldSpecified As Boolean
    
    Private permissionsTwoFactorApiField As System.Nullable(Of Boolean)
    
    Private permissionsTwoFactorApiFieldSpecified As Boolean
    
    Private permissionsUseTeamReassignWizardsField As System.Nullable(Of Boolean)
    
    Private permissionsUseTeamReassignWizardsFieldSpecified As Boolean
    
    Private permissionsViewAllDataField As System.Nullable(Of Boolean)
    
    Private permissionsViewAllDataFieldSpecified As Boolean
    
    Private permissionsViewContentField As System.Nullable(Of Boolean)
    
    Private permissionsViewContentFieldSpecified As Boolean
    
    Private permissionsViewDataCategoriesField As System.Nullable(Of Boolean)
    
    Private permissionsViewDataCategoriesFieldSpecified As Boolean
    
    Private permissionsViewHelpLinkField As System.Nullable(Of Boolean)
    
    Private permissionsViewHelpLinkFieldSpecified As Boolean
    
    Private permissionsViewMyTeamsDashboardsField As System.Nullable(Of Boolean)
    
    Private permissionsViewMyTeamsDashboardsFieldSpecified As Boolean
    
    Private permissionsViewSetupField As System.Nullable(Of Boolean)
    
    Private permissionsViewSetupFieldSpecified As Boolean
    
    ''' <summary>
    ''' profileField and profileIdField, like userLicenseField and userLicenseIdField below, are
    ''' independent. Setting the object never fills in the id string, and setting the id never
    ''' changes the object.
    ''' </summary>
    Private profileField As Profile
    
    Private profileIdField As String
    
    ''' <summary>
    ''' Backing store for SetupEntityAccessItems, the fourth QueryResult slot beside
    ''' assignmentsField, fieldPermsField and objectPermsField.
    ''' </summary>
    Private setupEntityAccessItemsField As QueryResult
    
    ''' <summary>
    ''' systemModstampField follows the same value-plus-Specified pattern as the other dates.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Gate for systemModstampField. It is False until set, so a hand-built record omits
    ''' SystemModstamp even when a date is stored.
    ''' </summary>
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds the UserLicense object. It is Nothing on a new record and is written as a nil element
    ''' while it stays Nothing.
    ''' </summary>
    Private userLicenseField As UserLicense
    
    ''' <summary>
    ''' License id string. It is written only through UserLicenseId and is never filled in from
    ''' userLicenseField.
    ''' </summary>
    Private userLicenseIdField As String
    
    ''' <summary>
    ''' Order values run from 0 to 110 in the same alphabetical sequence as the properties, and
    ''' they fix the element sequence within this class. XmlSerializer throws if some serialized
    ''' members of a class carry Order and others don't, so any new element here needs its own
    ''' Order. The Specified properties are exempt because they are XmlIgnore. No ElementName is
    ''' given, so the element name is the property name, and renaming Assignments renames the
    ''' element. With IsNullable:=true, an Assignments of Nothing is written as an empty element
    ''' marked xsi:nil instead of being left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Assignments() As QueryResult
        Get
            ' Returns the stored reference directly. Reading raises no event and runs no query, so
            ' the caller sees exactly what the last setter or the XML reader put there, Nothing
            ' included.
            Return Me.assignmentsField
        End Get
        Set
            ' The field is stored before the notification, so a handler that reads Assignments
            ' sees the new value. Swapping these two lines would hand listeners the old one.
            Me.assignmentsField = value
            ' The string must spell the property name exactly, because bound controls match on
            ' it. There is no equality check, so assigning the same value again still raises
            ' the event.
            Me.RaisePropertyChanged("Assignments")
        End Set
    End Property
    
    ''' <summary>
    ''' CreatedBy has no Specified partner. While it is Nothing it is still written, as a nil
    ''' element. CreatedBy and CreatedById are both written whenever the record is serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As User
        Get
            ' Returns the User object last assigned. It is not looked up from CreatedById, so it
            ' can be Nothing while CreatedById holds an id.
            Return Me.createdByField
        End Get
        Set
            ' Accepts Nothing. The field then holds Nothing, and the next serialization writes a
            ' nil CreatedBy element.
            Me.createdByField = value
            ' Runs after the store, so the new User stays stored even if this notification fails
            ' partway.
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting CreatedById never touches CreatedBy, and the reverse also holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedById() As String
        Get
            ' Returns the id string as stored. No parsing or normalizing happens on read.
            Return Me.createdByIdField
        End Get
        Set
            ' No format check is made. An empty or malformed id is kept and later sent exactly as
            ' given.
            Me.createdByIdField = value
            ' Only the name CreatedById is raised, so listeners that watch CreatedBy are not told
            ' when just the id changes.
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting CreatedDate leaves CreatedDateSpecified as it was. Example: CreatedDate set and
    ''' CreatedDateSpecified False writes no CreatedDate element. CreatedDateSpecified True with
    ''' CreatedDate Nothing writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' Returns Nothing until a date is set or read. Callers should test HasValue first,
            ' because reading .Value of Nothing throws InvalidOperationException.
            Return Me.createdDateField
        End Get
        Set
            ' Stores the Date value as given and does not touch createdDateFieldSpecified.
            Me.createdDateField = value
            ' Raised even when the new date cannot reach the XML because CreatedDateSpecified is
            ' still False.
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps CreatedDateSpecified from becoming an element of its own. XmlSerializer
    ''' still finds it by the name pattern "member name + Specified" to decide whether
    ''' CreatedDate is written, and sets it True when incoming XML contains CreatedDate.
    ''' Renaming either property breaks that link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' Plain read of the flag. Example: a record read from XML that contained CreatedDate
            ' returns True here until code sets it False.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Stored without looking at the date. True with CreatedDate Nothing is allowed and
            ' yields a nil element.
            Me.createdDateFieldSpecified = value
            ' This is a separate event from the one CreatedDate raises. Code that sets both
            ' the value and the flag causes two notifications, one after the other.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' For strings, Nothing and "" differ in the XML. Nothing is written as a nil element,
    ''' while "" is written as an empty element without nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Description() As String
        Get
            ' Returns the stored string, which may be Nothing, "" or any text. The three cases are
            ' kept apart on read.
            Return Me.descriptionField
        End Get
        Set
            ' Accepts text of any length, with no trimming or truncation, and keeps the previous
            ' value nowhere.
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    ''' <summary>
    ''' FieldPerms holds a QueryResult. When it is Nothing it is written as nil, like the other
    ''' QueryResult members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property FieldPerms() As QueryResult
        Get
            ' Returns the stored QueryResult. Whatever records it holds are what the reader or a
            ' caller put there; nothing is refreshed on access.
            Return Me.fieldPermsField
        End Get
        Set
            ' Replacing FieldPerms swaps the whole QueryResult. Nothing here merges the new one
            ' with the old.
            Me.fieldPermsField = value
            Me.RaisePropertyChanged("FieldPerms")
        End Set
    End Property
    
    ''' <summary>
    ''' IsOwnedByProfile is written only while IsOwnedByProfileSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property IsOwnedByProfile() As System.Nullable(Of Boolean)
        Get
            ' Example: XML with IsOwnedByProfile true gives True here, and XML without the element
            ' gives Nothing, not False.
            Return Me.isOwnedByProfileField
        End Get
        Set
            ' Setting False leaves IsOwnedByProfileSpecified alone, so a hand-built record still
            ' omits the element until the flag is set too.
            Me.isOwnedByProfileField = value
            Me.RaisePropertyChanged("IsOwnedByProfile")
        End Set
    End Property
    
    ''' <summary>
    ''' The reader sets this True when IsOwnedByProfile appears in incoming XML. Code that
    ''' builds a record by hand must set it itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsOwnedByProfileSpecified() As Boolean
        Get
            ' Plain read of the gate. It does not look at IsOwnedByProfile, so True here with a
            ' Nothing value means a nil element will be written.
            Return Me.isOwnedByProfileFieldSpecified
        End Get
        Set
            ' Setting False hides the value from the XML but keeps it stored, so setting True
            ' again sends the same value.
            Me.isOwnedByProfileFieldSpecified = value
            Me.RaisePropertyChanged("IsOwnedByProfileSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Label is a plain string with no Specified partner. Nothing is written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Label() As String
        Get
            ' Returns the stored label unchanged. It is never derived from Name.
            Return Me.labelField
        End Get
        Set
            ' Stores Label without touching Name. Code that wants the two to match must set both.
            Me.labelField = value
            Me.RaisePropertyChanged("Label")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedBy and LastModifiedById are kept independently, as with the Created pair.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedBy() As User
        Get
            ' Returns the User last assigned. No lookup by LastModifiedById happens here.
            Return Me.lastModifiedByField
        End Get
        Set
            ' Accepts Nothing, which is written as a nil LastModifiedBy element on the next
            ' serialization.
            Me.lastModifiedByField = value
            ' Listeners for LastModifiedById hear nothing from this setter, because only this name
            ' is raised.
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedById is written even when Nothing, as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedById() As String
        Get
            ' Returns the id as stored. It is never filled in from LastModifiedBy.
            Return Me.lastModifiedByIdField
        End Get
        Set
            ' Stores the id without checks. "" and Nothing are both kept as given.
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedDate needs LastModifiedDateSpecified set to True before it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            ' Nothing until set or read. Use HasValue before .Value to avoid
            ' InvalidOperationException.
            Return Me.lastModifiedDateField
        End Get
        Set
            ' Leaves LastModifiedDateSpecified unchanged. Example: setting a date on a fresh
            ' record and then serializing still omits LastModifiedDate.
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' The Specified partner of LastModifiedDate. It has no effect of its own on the XML apart
    ''' from gating that element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            ' Returns the gate only. True here with LastModifiedDate Nothing means a nil element.
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            ' Storing False keeps the date itself, so flipping back to True writes the same date
            ' again.
            Me.lastModifiedDateFieldSpecified = value
            ' Raised separately from the LastModifiedDate event. Code that updates both triggers
            ' two notifications, in the order it sets them.
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Name is a string. Nothing and "" produce different elements, as with Description.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Name() As String
        Get
            ' Returns the stored name unchanged. Name and Label never influence each other.
            Return Me.nameField
        End Get
        Set
            ' Any string, Nothing included, is stored. Duplicates and empty names are not rejected
            ' here.
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    ''' <summary>
    ''' NamespacePrefix is written as nil when Nothing. It has no Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property NamespacePrefix() As String
        Get
            ' Returns the stored prefix. Nothing and "" stay distinct on read.
            Return Me.namespacePrefixField
        End Get
        Set
            ' Stored as given. Nothing combines it with Name.
            Me.namespacePrefixField = value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    ''' <summary>
    ''' ObjectPerms is another QueryResult, element 13, and is written as nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property ObjectPerms() As QueryResult
        Get
            ' Returns the QueryResult as stored, with no reload.
            Return Me.objectPermsField
        End Get
        Set
            ' Assigning Nothing clears the slot. The next serialization then writes a nil
            ' ObjectPerms element rather than dropping it.
            Me.objectPermsField = value
            Me.RaisePropertyChanged("ObjectPerms")
        End Set
    End Property
    
    ''' <summary>
    ''' First of the permission flags, element 14. Every flag is tri-state (True, False,
    ''' Nothing) and has a Specified partner. Example: PermissionsApiEnabled = False with
    ''' PermissionsApiEnabledSpecified False writes nothing, which is not the same as sending
    ''' false. With the Specified property True, the same value writes a PermissionsApiEnabled
    ''' element containing false. Setting the value never sets the Specified property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property PermissionsApiEnabled() As System.Nullable(Of Boolean)
        Get
            ' A record whose XML held no PermissionsApiEnabled element gives Nothing here. In
            ' Visual Basic, If PermissionsApiEnabled Then treats Nothing as False, and so does If
            ' Not PermissionsApiEnabled Then, so both branches are skipped.
            Return Me.permissionsApiEnabledField
        End Get
        Set
            ' Stores the value only. PermissionsApiEnabledSpecified keeps whatever it held, which
            ' is False on a fresh record.
            Me.permissionsApiEnabledField = value
            ' Raised after the store, so if this notification throws, the new value is already in
            ' place and is not rolled back.
            Me.RaisePropertyChanged("PermissionsApiEnabled")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True by hand before PermissionsApiEnabled is written. Reading incoming
    ''' XML sets it when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsApiEnabledSpecified() As Boolean
        Get
            ' Plain read of the flag. It does not inspect the value, so True with a Nothing value
            ' produces a nil element.
            Return Me.permissionsApiEnabledFieldSpecified
        End Get
        Set
            ' Example: value True, set this False, serialize: no element. Set it True again and
            ' the same true value is written, because clearing the flag never clears the value.
            Me.permissionsApiEnabledFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsApiEnabledSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 15. Written only while PermissionsApiUserOnlySpecified is True, as true, false
    ''' or nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property PermissionsApiUserOnly() As System.Nullable(Of Boolean)
        Get
            ' Returns the Nullable as stored. GetValueOrDefault turns Nothing into False, which
            ' hides the difference between an unread flag and a real false.
            Return Me.permissionsApiUserOnlyField
        End Get
        Set
            ' Accepts Nothing, True or False. There is no check against PermissionsApiEnabled or
            ' any other flag.
            Me.permissionsApiUserOnlyField = value
            Me.RaisePropertyChanged("PermissionsApiUserOnly")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsApiUserOnly. To send an explicit false, set the value False and this
    ''' True. Setting only this False sends no element at all, which is a different message from
    ''' false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsApiUserOnlySpecified() As Boolean
        Get
            Return Me.permissionsApiUserOnlyFieldSpecified
        End Get
        Set
            ' Stores the gate without touching the value.
            Me.permissionsApiUserOnlyFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsApiUserOnlySpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 16. PermissionsAssignTopics needs PermissionsAssignTopicsSpecified set to True
    ''' to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property PermissionsAssignTopics() As System.Nullable(Of Boolean)
        Get
            ' Nothing until a setter or the reader supplies a value. Comparing
            ' PermissionsAssignTopics = True then yields Nothing rather than False in Visual
            ' Basic.
            Return Me.permissionsAssignTopicsField
        End Get
        Set
            ' Assigning the same value again still stores it, and the setter still raises the
            ' event below.
            Me.permissionsAssignTopicsField = value
            Me.RaisePropertyChanged("PermissionsAssignTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsAssignTopics. A record read from XML that carried the element has this
    ''' True, so writing it back repeats the element. A record read without it writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsAssignTopicsSpecified() As Boolean
        Get
            Return Me.permissionsAssignTopicsFieldSpecified
        End Get
        Set
            Me.permissionsAssignTopicsFieldSpecified = value
            ' A handler reacting to this event sees PermissionsAssignTopics at whatever value it
            ' already had, because the two members are set by separate calls.
            Me.RaisePropertyChanged("PermissionsAssignTopicsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 17. PermissionsAuthorApex is left out while its Specified partner is False,
    ''' whatever value it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property PermissionsAuthorApex() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Reading raises no event.
            Return Me.permissionsAuthorApexField
        End Get
        Set
            ' When a caller sets both this and its Specified flag, the order of the two calls
            ' decides which event listeners hear first. The XML comes out the same either way.
            Me.permissionsAuthorApexField = value
            Me.RaisePropertyChanged("PermissionsAuthorApex")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsAuthorApex, False on a fresh record. Example: value True and gate False
    ''' serialize to nothing, while gate True gives an element containing true.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsAuthorApexSpecified() As Boolean
        Get
            Return Me.permissionsAuthorApexFieldSpecified
        End Get
        Set
            ' No link back to the value. Setting True here while PermissionsAuthorApex is Nothing
            ' is accepted.
            Me.permissionsAuthorApexFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsAuthorApexSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 18. Setting PermissionsBulkApiHardDelete alone changes nothing in the XML until
    ''' PermissionsBulkApiHardDeleteSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property PermissionsBulkApiHardDelete() As System.Nullable(Of Boolean)
        Get
            ' Check HasValue before using .Value. A record built in code starts with Nothing here.
            Return Me.permissionsBulkApiHardDeleteField
        End Get
        Set
            ' Setting Nothing does not clear PermissionsBulkApiHardDeleteSpecified, so a True gate
            ' then sends a nil element.
            Me.permissionsBulkApiHardDeleteField = value
            Me.RaisePropertyChanged("PermissionsBulkApiHardDelete")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsBulkApiHardDelete. Turning it off is how to stop sending this flag.
    ''' Setting the value to Nothing instead sends nil while the gate stays True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsBulkApiHardDeleteSpecified() As Boolean
        Get
            Return Me.permissionsBulkApiHardDeleteFieldSpecified
        End Get
        Set
            Me.permissionsBulkApiHardDeleteFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsBulkApiHardDeleteSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 19. Written only together with PermissionsCanInsertFeedSystemFieldsSpecified =
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property PermissionsCanInsertFeedSystemFields() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Because the setter never touches the gate, a value seen
            ' here is no proof that it will be serialized.
            Return Me.permissionsCanInsertFeedSystemFieldsField
        End Get
        Set
            ' Accepts any of the three states, with no cross-check against other flags.
            Me.permissionsCanInsertFeedSystemFieldsField = value
            Me.RaisePropertyChanged("PermissionsCanInsertFeedSystemFields")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsCanInsertFeedSystemFields. Its name must stay the value property's name
    ''' plus Specified; with any other spelling XmlSerializer ignores it and writes the element
    ''' every time, as nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCanInsertFeedSystemFieldsSpecified() As Boolean
        Get
            Return Me.permissionsCanInsertFeedSystemFieldsFieldSpecified
        End Get
        Set
            Me.permissionsCanInsertFeedSystemFieldsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCanInsertFeedSystemFieldsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 20. PermissionsCanUseNewDashboardBuilder needs its Specified partner set to
    ''' True. Nothing with the partner True is written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property PermissionsCanUseNewDashboardBuilder() As System.Nullable(Of Boolean)
        Get
            ' Returns Nothing on a fresh record. If PermissionsCanUseNewDashboardBuilder Then
            ' skips its branch in that case, the same as for False.
            Return Me.permissionsCanUseNewDashboardBuilderField
        End Get
        Set
            ' Stores the value. PermissionsCanUseNewDashboardBuilderSpecified is left as it was.
            Me.permissionsCanUseNewDashboardBuilderField = value
            Me.RaisePropertyChanged("PermissionsCanUseNewDashboardBuilder")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsCanUseNewDashboardBuilder. Each assignment raises its own event, even
    ''' when the stored Boolean is already the same.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCanUseNewDashboardBuilderSpecified() As Boolean
        Get
            Return Me.permissionsCanUseNewDashboardBuilderFieldSpecified
        End Get
        Set
            Me.permissionsCanUseNewDashboardBuilderFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCanUseNewDashboardBuilderSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 21. PermissionsChatterFileLink is gated by PermissionsChatterFileLinkSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property PermissionsChatterFileLink() As System.Nullable(Of Boolean)
        Get
            ' Returns exactly what was stored, with no default substituted for Nothing.
            Return Me.permissionsChatterFileLinkField
        End Get
        Set
            ' If the event raised next throws, this assignment has already happened and is not
            ' undone.
            Me.permissionsChatterFileLinkField = value
            Me.RaisePropertyChanged("PermissionsChatterFileLink")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsChatterFileLink. Example: reading XML that contains the element sets
    ''' both this and the value. If only the value is then cleared to Nothing, the next write sends
    ''' nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsChatterFileLinkSpecified() As Boolean
        Get
            Return Me.permissionsChatterFileLinkFieldSpecified
        End Get
        Set
            Me.permissionsChatterFileLinkFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsChatterFileLinkSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 22. Written only while PermissionsChatterInternalUserSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property PermissionsChatterInternalUser() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable. Use GetValueOrDefault only where treating an unset flag
            ' as false is intended.
            Return Me.permissionsChatterInternalUserField
        End Get
        Set
            ' No relation to PermissionsChatterInviteExternalUsers or any other flag is enforced.
            Me.permissionsChatterInternalUserField = value
            Me.RaisePropertyChanged("PermissionsChatterInternalUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsChatterInternalUser. Reading it raises no event.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsChatterInternalUserSpecified() As Boolean
        Get
            Return Me.permissionsChatterInternalUserFieldSpecified
        End Get
        Set
            ' Keeps the value untouched. Only the decision to write it changes.
            Me.permissionsChatterInternalUserFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsChatterInternalUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 23. PermissionsChatterInviteExternalUsers is left out until its Specified
    ''' partner is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property PermissionsChatterInviteExternalUsers() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set. The Nullable's Value throws InvalidOperationException in that
            ' state.
            Return Me.permissionsChatterInviteExternalUsersField
        End Get
        Set
            ' Assigning Nothing here while the gate is True changes the output from true or false
            ' to a nil element.
            Me.permissionsChatterInviteExternalUsersField = value
            Me.RaisePropertyChanged("PermissionsChatterInviteExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsChatterInviteExternalUsers. The order of calls matters only to
    ''' listeners: set the value first, and a handler for this flag's event already sees the new
    ''' value stored.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsChatterInviteExternalUsersSpecified() As Boolean
        Get
            Return Me.permissionsChatterInviteExternalUsersFieldSpecified
        End Get
        Set
            Me.permissionsChatterInviteExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsChatterInviteExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 24. PermissionsChatterOwnGroups needs PermissionsChatterOwnGroupsSpecified =
    ''' True to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property PermissionsChatterOwnGroups() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored flag. There is no fallback to a default when it is Nothing.
            Return Me.permissionsChatterOwnGroupsField
        End Get
        Set
            ' Any state is stored. Setting Nothing does not reset
            ' PermissionsChatterOwnGroupsSpecified.
            Me.permissionsChatterOwnGroupsField = value
            Me.RaisePropertyChanged("PermissionsChatterOwnGroups")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsChatterOwnGroups. To remove the flag from outgoing XML, set this False;
    ''' the value can stay as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsChatterOwnGroupsSpecified() As Boolean
        Get
            Return Me.permissionsChatterOwnGroupsFieldSpecified
        End Get
        Set
            Me.permissionsChatterOwnGroupsFieldSpecified = value
            ' Raised once per assignment, including when False is assigned over False.
            Me.RaisePropertyChanged("PermissionsChatterOwnGroupsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 25. Gated by PermissionsConnectOrgToEnvironmentHubSpecified, which its setter
    ''' does not touch.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property PermissionsConnectOrgToEnvironmentHub() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable. Not PermissionsConnectOrgToEnvironmentHub is also
            ' Nothing when the value is Nothing, so negating it gives no answer either.
            Return Me.permissionsConnectOrgToEnvironmentHubField
        End Get
        Set
            Me.permissionsConnectOrgToEnvironmentHubField = value
            ' Only this property's name is announced. Listeners for the Specified partner learn
            ' nothing from this call.
            Me.RaisePropertyChanged("PermissionsConnectOrgToEnvironmentHub")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsConnectOrgToEnvironmentHub. It stays False until set by code or by
    ''' reading XML that contains the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsConnectOrgToEnvironmentHubSpecified() As Boolean
        Get
            Return Me.permissionsConnectOrgToEnvironmentHubFieldSpecified
        End Get
        Set
            Me.permissionsConnectOrgToEnvironmentHubFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsConnectOrgToEnvironmentHubSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 26. PermissionsContentAdministrator is written only with its Specified partner
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property PermissionsContentAdministrator() As System.Nullable(Of Boolean)
        Get
            ' Returns what was stored. Nothing, True and False stay distinct on read.
            Return Me.permissionsContentAdministratorField
        End Get
        Set
            ' Overwrites the previous value without comparing. The old value is not kept.
            Me.permissionsContentAdministratorField = value
            Me.RaisePropertyChanged("PermissionsContentAdministrator")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsContentAdministrator. Example: gate True with value Nothing writes the
    ''' element as nil, while gate False writes nothing whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsContentAdministratorSpecified() As Boolean
        Get
            Return Me.permissionsContentAdministratorFieldSpecified
        End Get
        Set
            Me.permissionsContentAdministratorFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsContentAdministratorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 27. PermissionsConvertLeads: a False value is written only when
    ''' PermissionsConvertLeadsSpecified is True. Otherwise no element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property PermissionsConvertLeads() As System.Nullable(Of Boolean)
        Get
            ' A fresh record returns Nothing here, not False. Code that needs a definite answer
            ' must decide what Nothing means.
            Return Me.permissionsConvertLeadsField
        End Get
        Set
            ' The value is stored before the event, so an exception from the event leaves it
            ' stored.
            Me.permissionsConvertLeadsField = value
            Me.RaisePropertyChanged("PermissionsConvertLeads")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsConvertLeads. A record read from XML without the element keeps it False,
    ''' so writing that record back omits the element again.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsConvertLeadsSpecified() As Boolean
        Get
            Return Me.permissionsConvertLeadsFieldSpecified
        End Get
        Set
            Me.permissionsConvertLeadsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsConvertLeadsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 28. Written only while PermissionsCreateCustomizeFiltersSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property PermissionsCreateCustomizeFilters() As System.Nullable(Of Boolean)
        Get
            ' Plain read. Calling it repeatedly has no side effects.
            Return Me.permissionsCreateCustomizeFiltersField
        End Get
        Set
            ' Accepts any of the three states.
            Me.permissionsCreateCustomizeFiltersField = value
            Me.RaisePropertyChanged("PermissionsCreateCustomizeFilters")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsCreateCustomizeFilters. When both members are set, two separate
    ''' notifications follow, one per setter.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCreateCustomizeFiltersSpecified() As Boolean
        Get
            Return Me.permissionsCreateCustomizeFiltersFieldSpecified
        End Get
        Set
            ' Changes only the flag. The stored PermissionsCreateCustomizeFilters value is
            ' untouched.
            Me.permissionsCreateCustomizeFiltersFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCreateCustomizeFiltersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 29. PermissionsCreatePackaging is gated by its Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property PermissionsCreatePackaging() As System.Nullable(Of Boolean)
        Get
            ' Returns the Nullable unchanged. Example: set True, then read: True. Set Nothing,
            ' then read: Nothing, with HasValue False.
            Return Me.permissionsCreatePackagingField
        End Get
        Set
            ' Setting Nothing while the gate is True leads to a nil element, not to omission.
            Me.permissionsCreatePackagingField = value
            Me.RaisePropertyChanged("PermissionsCreatePackaging")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsCreatePackaging. No other member of this class reads or writes it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCreatePackagingSpecified() As Boolean
        Get
            Return Me.permissionsCreatePackagingFieldSpecified
        End Get
        Set
            Me.permissionsCreatePackagingFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCreatePackagingSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 30. PermissionsCreateTopics needs PermissionsCreateTopicsSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property PermissionsCreateTopics() As System.Nullable(Of Boolean)
        Get
            ' Nothing on a fresh record. PermissionsCreateTopics = False then yields Nothing, not
            ' True, in Visual Basic.
            Return Me.permissionsCreateTopicsField
        End Get
        Set
            ' Stored without checking PermissionsDeleteTopics, PermissionsEditTopics or
            ' PermissionsAssignTopics. These flags are independent here.
            Me.permissionsCreateTopicsField = value
            Me.RaisePropertyChanged("PermissionsCreateTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsCreateTopics. Set it True along with the value to send either true or
    ''' false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCreateTopicsSpecified() As Boolean
        Get
            Return Me.permissionsCreateTopicsFieldSpecified
        End Get
        Set
            Me.permissionsCreateTopicsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCreateTopicsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 31. PermissionsCreateWorkspaces is left out while its Specified partner is
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property PermissionsCreateWorkspaces() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Reading never raises an event.
            Return Me.permissionsCreateWorkspacesField
        End Get
        Set
            ' Replaces the stored value even if it is equal, and the event is raised either way.
            Me.permissionsCreateWorkspacesField = value
            Me.RaisePropertyChanged("PermissionsCreateWorkspaces")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsCreateWorkspaces. Example: value False with gate True gives an element
    ''' holding false. Gate False gives no element, which is not the same message on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCreateWorkspacesSpecified() As Boolean
        Get
            Return Me.permissionsCreateWorkspacesFieldSpecified
        End Get
        Set
            Me.permissionsCreateWorkspacesFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCreateWorkspacesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 32. Written only together with PermissionsCustomMobileAppsAccessSpecified =
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property PermissionsCustomMobileAppsAccess() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable. GetValueOrDefault(True) would report an unset flag as
            ' true, so the default passed there must be chosen deliberately.
            Return Me.permissionsCustomMobileAppsAccessField
        End Get
        Set
            ' Does not touch the gate, so a binding that edits this value alone leaves the XML
            ' unchanged.
            Me.permissionsCustomMobileAppsAccessField = value
            Me.RaisePropertyChanged("PermissionsCustomMobileAppsAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsCustomMobileAppsAccess. It is False on a new record.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCustomMobileAppsAccessSpecified() As Boolean
        Get
            Return Me.permissionsCustomMobileAppsAccessFieldSpecified
        End Get
        Set
            Me.permissionsCustomMobileAppsAccessFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCustomMobileAppsAccessSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 33. PermissionsCustomSidebarOnAllPages is gated by its Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property PermissionsCustomSidebarOnAllPages() As System.Nullable(Of Boolean)
        Get
            ' Returns what the setter or the reader stored.
            Return Me.permissionsCustomSidebarOnAllPagesField
        End Get
        Set
            ' If the event that follows throws, the new value remains stored.
            Me.permissionsCustomSidebarOnAllPagesField = value
            Me.RaisePropertyChanged("PermissionsCustomSidebarOnAllPages")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsCustomSidebarOnAllPages. Clearing it does not clear the value, so
    ''' toggling the gate alone switches the element on and off.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCustomSidebarOnAllPagesSpecified() As Boolean
        Get
            Return Me.permissionsCustomSidebarOnAllPagesFieldSpecified
        End Get
        Set
            Me.permissionsCustomSidebarOnAllPagesFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCustomSidebarOnAllPagesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 34. PermissionsCustomizeApplication needs
    ''' PermissionsCustomizeApplicationSpecified = True to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property PermissionsCustomizeApplication() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set. If PermissionsCustomizeApplication Then and If Not
            ' PermissionsCustomizeApplication Then both skip their branch in that state.
            Return Me.permissionsCustomizeApplicationField
        End Get
        Set
            ' Accepts any state. No dependency on PermissionsModifyAllData or PermissionsViewSetup
            ' is applied.
            Me.permissionsCustomizeApplicationField = value
            Me.RaisePropertyChanged("PermissionsCustomizeApplication")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsCustomizeApplication, which XmlSerializer finds through the Specified
    ''' naming pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCustomizeApplicationSpecified() As Boolean
        Get
            Return Me.permissionsCustomizeApplicationFieldSpecified
        End Get
        Set
            Me.permissionsCustomizeApplicationFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCustomizeApplicationSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 35. Written only while PermissionsDelegatedPortalUserAdminSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property PermissionsDelegatedPortalUserAdmin() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored flag. Check HasValue before .Value.
            Return Me.permissionsDelegatedPortalUserAdminField
        End Get
        Set
            ' The setter raises an event even when the gate keeps the value out of the XML.
            Me.permissionsDelegatedPortalUserAdminField = value
            Me.RaisePropertyChanged("PermissionsDelegatedPortalUserAdmin")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsDelegatedPortalUserAdmin. Example: after reading a record that had the
    ''' element, setting this False drops the element from the next write while keeping the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsDelegatedPortalUserAdminSpecified() As Boolean
        Get
            Return Me.permissionsDelegatedPortalUserAdminFieldSpecified
        End Get
        Set
            Me.permissionsDelegatedPortalUserAdminFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsDelegatedPortalUserAdminSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 36. PermissionsDeleteTopics is left out until its Specified partner is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property PermissionsDeleteTopics() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value without substituting a default.
            Return Me.permissionsDeleteTopicsField
        End Get
        Set
            ' Any state is stored. Nothing here does not reset the gate.
            Me.permissionsDeleteTopicsField = value
            Me.RaisePropertyChanged("PermissionsDeleteTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsDeleteTopics. A listener on this event sees the value as it stood before
    ''' any later call changes it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsDeleteTopicsSpecified() As Boolean
        Get
            Return Me.permissionsDeleteTopicsFieldSpecified
        End Get
        Set
            Me.permissionsDeleteTopicsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsDeleteTopicsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 37. PermissionsDistributeFromPersWksp is gated by
    ''' PermissionsDistributeFromPersWkspSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property PermissionsDistributeFromPersWksp() As System.Nullable(Of Boolean)
        Get
            ' Returns the Nullable as stored. GetValueOrDefault gives False for Nothing.
            Return Me.permissionsDistributeFromPersWkspField
        End Get
        Set
            ' Stored without comparison to the previous value.
            Me.permissionsDistributeFromPersWkspField = value
            Me.RaisePropertyChanged("PermissionsDistributeFromPersWksp")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsDistributeFromPersWksp. Its setter and the value's setter are
    ''' independent calls with independent events.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsDistributeFromPersWkspSpecified() As Boolean
        Get
            Return Me.permissionsDistributeFromPersWkspFieldSpecified
        End Get
        Set
            Me.permissionsDistributeFromPersWkspFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsDistributeFromPersWkspSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 38. Written only with PermissionsEditCaseCommentsSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property PermissionsEditCaseComments() As System.Nullable(Of Boolean)
        Get
            ' Nothing on a fresh record, so code treating it as a Boolean must handle that state
            ' first.
            Return Me.permissionsEditCaseCommentsField
        End Get
        Set
            ' Stored before the event is raised, so an exception from the event does not undo it.
            Me.permissionsEditCaseCommentsField = value
            Me.RaisePropertyChanged("PermissionsEditCaseComments")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEditCaseComments. Round trip: XML with the element sets this True, and
    ''' serializing back writes the element again.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEditCaseCommentsSpecified() As Boolean
        Get
            Return Me.permissionsEditCaseCommentsFieldSpecified
        End Get
        Set
            Me.permissionsEditCaseCommentsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEditCaseCommentsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 39. PermissionsEditEvent needs its Specified partner True. Nothing then is
    ''' written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property PermissionsEditEvent() As System.Nullable(Of Boolean)
        Get
            ' Returns what is stored. In Visual Basic, PermissionsEditEvent = True gives Nothing
            ' when the value is unset.
            Return Me.permissionsEditEventField
        End Get
        Set
            ' Unrelated to PermissionsEditTask. Each flag is stored on its own.
            Me.permissionsEditEventField = value
            Me.RaisePropertyChanged("PermissionsEditEvent")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEditEvent. It is False by default, with the value kept separately.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEditEventSpecified() As Boolean
        Get
            Return Me.permissionsEditEventFieldSpecified
        End Get
        Set
            Me.permissionsEditEventFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEditEventSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 40. Gated by PermissionsEditOppLineItemUnitPriceSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property PermissionsEditOppLineItemUnitPrice() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Reading raises no event.
            Return Me.permissionsEditOppLineItemUnitPriceField
        End Get
        Set
            ' Accepts True, False or Nothing.
            Me.permissionsEditOppLineItemUnitPriceField = value
            Me.RaisePropertyChanged("PermissionsEditOppLineItemUnitPrice")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEditOppLineItemUnitPrice. Sending false needs value False and this True;
    ''' sending nothing needs only this False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEditOppLineItemUnitPriceSpecified() As Boolean
        Get
            Return Me.permissionsEditOppLineItemUnitPriceFieldSpecified
        End Get
        Set
            Me.permissionsEditOppLineItemUnitPriceFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEditOppLineItemUnitPriceSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 41. PermissionsEditPublicDocuments is written only while its Specified partner
    ''' is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property PermissionsEditPublicDocuments() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable. HasValue tells unset apart from False.
            Return Me.permissionsEditPublicDocumentsField
        End Get
        Set
            ' Overwrites the previous value. No earlier value is kept.
            Me.permissionsEditPublicDocumentsField = value
            Me.RaisePropertyChanged("PermissionsEditPublicDocuments")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEditPublicDocuments. Setting it True on a record whose value is Nothing
    ''' writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEditPublicDocumentsSpecified() As Boolean
        Get
            Return Me.permissionsEditPublicDocumentsFieldSpecified
        End Get
        Set
            Me.permissionsEditPublicDocumentsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEditPublicDocumentsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 42. PermissionsEditReadonlyFields needs PermissionsEditReadonlyFieldsSpecified =
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property PermissionsEditReadonlyFields() As System.Nullable(Of Boolean)
        Get
            ' A fresh record returns Nothing. Treat it as unknown rather than false unless that
            ' reading is wanted.
            Return Me.permissionsEditReadonlyFieldsField
        End Get
        Set
            ' Stored as given. Nothing here with the gate True sends nil.
            Me.permissionsEditReadonlyFieldsField = value
            Me.RaisePropertyChanged("PermissionsEditReadonlyFields")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEditReadonlyFields. Setting the same Boolean again still raises the
    ''' event.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEditReadonlyFieldsSpecified() As Boolean
        Get
            Return Me.permissionsEditReadonlyFieldsFieldSpecified
        End Get
        Set
            Me.permissionsEditReadonlyFieldsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEditReadonlyFieldsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 43. PermissionsEditReports is left out while its Specified partner is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property PermissionsEditReports() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. The gate is not consulted on read, so this can hold True
            ' while the element is not sent.
            Return Me.permissionsEditReportsField
        End Get
        Set
            ' Accepts any state, with no cross-check against PermissionsRunReports.
            Me.permissionsEditReportsField = value
            Me.RaisePropertyChanged("PermissionsEditReports")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEditReports. Example: value True and gate False give no element; gate
    ''' True gives an element containing true.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEditReportsSpecified() As Boolean
        Get
            Return Me.permissionsEditReportsFieldSpecified
        End Get
        Set
            Me.permissionsEditReportsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEditReportsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 44. Written only together with PermissionsEditTaskSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property PermissionsEditTask() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set, and .Value throws in that state.
            Return Me.permissionsEditTaskField
        End Get
        Set
            ' The value is stored first and the event follows.
            Me.permissionsEditTaskField = value
            Me.RaisePropertyChanged("PermissionsEditTask")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEditTask. Reading XML that contained the element leaves it True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEditTaskSpecified() As Boolean
        Get
            Return Me.permissionsEditTaskFieldSpecified
        End Get
        Set
            Me.permissionsEditTaskFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEditTaskSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 45. PermissionsEditTopics is gated by its Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property PermissionsEditTopics() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored flag with no default.
            Return Me.permissionsEditTopicsField
        End Get
        Set
            ' Independent of the other topic flags. Setting it never changes them.
            Me.permissionsEditTopicsField = value
            Me.RaisePropertyChanged("PermissionsEditTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEditTopics. Its event is separate from the value's, so updating both
    ''' produces two notifications.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEditTopicsSpecified() As Boolean
        Get
            Return Me.permissionsEditTopicsFieldSpecified
        End Get
        Set
            Me.permissionsEditTopicsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEditTopicsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 46. PermissionsEmailAdministration needs PermissionsEmailAdministrationSpecified
    ''' = True to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property PermissionsEmailAdministration() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable. Test HasValue, not = False, to detect an unset flag,
            ' because = False on Nothing yields Nothing.
            Return Me.permissionsEmailAdministrationField
        End Get
        Set
            ' Accepts any state.
            Me.permissionsEmailAdministrationField = value
            Me.RaisePropertyChanged("PermissionsEmailAdministration")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEmailAdministration. Clearing it keeps the value for later.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEmailAdministrationSpecified() As Boolean
        Get
            Return Me.permissionsEmailAdministrationFieldSpecified
        End Get
        Set
            Me.permissionsEmailAdministrationFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEmailAdministrationSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 47. Written only while PermissionsEmailTemplateManagementSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property PermissionsEmailTemplateManagement() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value, which is Nothing on a fresh record.
            Return Me.permissionsEmailTemplateManagementField
        End Get
        Set
            ' Assigning Nothing while the gate is True changes the output to a nil element.
            Me.permissionsEmailTemplateManagementField = value
            Me.RaisePropertyChanged("PermissionsEmailTemplateManagement")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEmailTemplateManagement. It stays False until code or the XML reader
    ''' sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEmailTemplateManagementSpecified() As Boolean
        Get
            Return Me.permissionsEmailTemplateManagementFieldSpecified
        End Get
        Set
            Me.permissionsEmailTemplateManagementFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEmailTemplateManagementSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 48. PermissionsEnableNotifications is left out until its Specified partner is
    ''' set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property PermissionsEnableNotifications() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Reading raises no event.
            Return Me.permissionsEnableNotificationsField
        End Get
        Set
            ' If the event that follows fails, the value stays stored.
            Me.permissionsEnableNotificationsField = value
            Me.RaisePropertyChanged("PermissionsEnableNotifications")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsEnableNotifications. A record read without the element keeps this False,
    ''' so the absence survives a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEnableNotificationsSpecified() As Boolean
        Get
            Return Me.permissionsEnableNotificationsFieldSpecified
        End Get
        Set
            Me.permissionsEnableNotificationsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEnableNotificationsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 49. PermissionsFlowUFLRequired is gated by PermissionsFlowUFLRequiredSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property PermissionsFlowUFLRequired() As System.Nullable(Of Boolean)
        Get
            ' No link to PermissionsRunFlow is enforced. Each is read and stored on its own.
            Return Me.permissionsFlowUFLRequiredField
        End Get
        Set
            ' Accepts any state, Nothing included.
            Me.permissionsFlowUFLRequiredField = value
            Me.RaisePropertyChanged("PermissionsFlowUFLRequired")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsFlowUFLRequired. It follows the same rules as the other flag gates.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsFlowUFLRequiredSpecified() As Boolean
        Get
            Return Me.permissionsFlowUFLRequiredFieldSpecified
        End Get
        Set
            Me.permissionsFlowUFLRequiredFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsFlowUFLRequiredSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 50. Written only with PermissionsForceTwoFactorSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property PermissionsForceTwoFactor() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set or read. If PermissionsForceTwoFactor Then skips the branch in
            ' that state, as for False.
            Return Me.permissionsForceTwoFactorField
        End Get
        Set
            ' Stored without any link to PermissionsTwoFactorApi.
            Me.permissionsForceTwoFactorField = value
            Me.RaisePropertyChanged("PermissionsForceTwoFactor")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsForceTwoFactor. To send true, set both the value and this to True. This
    ''' alone, with the value Nothing, sends nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsForceTwoFactorSpecified() As Boolean
        Get
            Return Me.permissionsForceTwoFactorFieldSpecified
        End Get
        Set
            Me.permissionsForceTwoFactorFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsForceTwoFactorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 51. PermissionsIdentityConnect needs its Specified partner True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property PermissionsIdentityConnect() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable unchanged.
            Return Me.permissionsIdentityConnectField
        End Get
        Set
            ' Any state is accepted, and equal values still raise the event.
            Me.permissionsIdentityConnectField = value
            Me.RaisePropertyChanged("PermissionsIdentityConnect")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsIdentityConnect. It is independent of PermissionsIdentityEnabled and its
    ''' gate.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsIdentityConnectSpecified() As Boolean
        Get
            Return Me.permissionsIdentityConnectFieldSpecified
        End Get
        Set
            Me.permissionsIdentityConnectFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsIdentityConnectSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 52. Gated by PermissionsIdentityEnabledSpecified, which its setter leaves
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property PermissionsIdentityEnabled() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Check HasValue before .Value.
            Return Me.permissionsIdentityEnabledField
        End Get
        Set
            ' The value is stored first, then announced under this name only.
            Me.permissionsIdentityEnabledField = value
            Me.RaisePropertyChanged("PermissionsIdentityEnabled")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsIdentityEnabled. Example: read XML with the element, clear this, then
    ''' write. The element is gone, but the value can still be read here.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsIdentityEnabledSpecified() As Boolean
        Get
            Return Me.permissionsIdentityEnabledFieldSpecified
        End Get
        Set
            Me.permissionsIdentityEnabledFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsIdentityEnabledSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 53. PermissionsImportLeads is written only while its Specified partner is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
    Public Property PermissionsImportLeads() As System.Nullable(Of Boolean)
        Get
            ' Nothing on a fresh record. Under Option Strict a Nullable(Of Boolean) does not
            ' convert implicitly to Boolean, so plain Boolean use needs GetValueOrDefault or a
            ' HasValue test.
            Return Me.permissionsImportLeadsField
        End Get
        Set
            ' Accepts any state without touching PermissionsManageLeads or
            ' PermissionsConvertLeads.
            Me.permissionsImportLeadsField = value
            Me.RaisePropertyChanged("PermissionsImportLeads")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsImportLeads. Its event fires even when the stored Boolean does not
    ''' change.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsImportLeadsSpecified() As Boolean
        Get
            Return Me.permissionsImportLeadsFieldSpecified
        End Get
        Set
            Me.permissionsImportLeadsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsImportLeadsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 54. PermissionsInboundMigrationToolsUser needs
    ''' PermissionsInboundMigrationToolsUserSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
    Public Property PermissionsInboundMigrationToolsUser() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. It is unrelated to PermissionsOutboundMigrationToolsUser.
            Return Me.permissionsInboundMigrationToolsUserField
        End Get
        Set
            ' Stored as given.
            Me.permissionsInboundMigrationToolsUserField = value
            Me.RaisePropertyChanged("PermissionsInboundMigrationToolsUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsInboundMigrationToolsUser. Gate True with value Nothing writes a nil
    ''' element; gate False writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsInboundMigrationToolsUserSpecified() As Boolean
        Get
            Return Me.permissionsInboundMigrationToolsUserFieldSpecified
        End Get
        Set
            Me.permissionsInboundMigrationToolsUserFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsInboundMigrationToolsUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 55. PermissionsInstallPackaging is left out while its Specified partner is
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
    Public Property PermissionsInstallPackaging() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable. Nothing, True and False are all possible on read.
            Return Me.permissionsInstallPackagingField
        End Get
        Set
            ' If the following event throws, this value is already stored.
            Me.permissionsInstallPackagingField = value
            Me.RaisePropertyChanged("PermissionsInstallPackaging")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsInstallPackaging. The pair is independent of the CreatePackaging and
    ''' PublishPackaging pairs.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsInstallPackagingSpecified() As Boolean
        Get
            Return Me.permissionsInstallPackagingFieldSpecified
        End Get
        Set
            Me.permissionsInstallPackagingFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsInstallPackagingSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 56. Written only together with PermissionsManageAnalyticSnapshotsSpecified =
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
    Public Property PermissionsManageAnalyticSnapshots() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. No default replaces Nothing.
            Return Me.permissionsManageAnalyticSnapshotsField
        End Get
        Set
            ' Accepts any state, and the gate is left untouched.
            Me.permissionsManageAnalyticSnapshotsField = value
            Me.RaisePropertyChanged("PermissionsManageAnalyticSnapshots")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageAnalyticSnapshots. Clearing it only stops the element being
    ''' written; the value stays.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageAnalyticSnapshotsSpecified() As Boolean
        Get
            Return Me.permissionsManageAnalyticSnapshotsFieldSpecified
        End Get
        Set
            Me.permissionsManageAnalyticSnapshotsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageAnalyticSnapshotsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 57. PermissionsManageAuthProviders is gated by its Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
    Public Property PermissionsManageAuthProviders() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set, and Visual Basic comparisons with it then yield Nothing.
            Return Me.permissionsManageAuthProvidersField
        End Get
        Set
            ' Stored without comparing to the old value.
            Me.permissionsManageAuthProvidersField = value
            Me.RaisePropertyChanged("PermissionsManageAuthProviders")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageAuthProviders. XmlSerializer reads it when writing and sets it
    ''' when reading the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageAuthProvidersSpecified() As Boolean
        Get
            Return Me.permissionsManageAuthProvidersFieldSpecified
        End Get
        Set
            Me.permissionsManageAuthProvidersFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageAuthProvidersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 58. PermissionsManageBusinessHourHolidays needs its Specified partner True to be
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
    Public Property PermissionsManageBusinessHourHolidays() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable. Reading has no side effects.
            Return Me.permissionsManageBusinessHourHolidaysField
        End Get
        Set
            ' Any state is accepted. Nothing does not reset the gate.
            Me.permissionsManageBusinessHourHolidaysField = value
            Me.RaisePropertyChanged("PermissionsManageBusinessHourHolidays")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageBusinessHourHolidays. Setting both value and gate takes two calls
    ''' and raises two events.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageBusinessHourHolidaysSpecified() As Boolean
        Get
            Return Me.permissionsManageBusinessHourHolidaysFieldSpecified
        End Get
        Set
            Me.permissionsManageBusinessHourHolidaysFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageBusinessHourHolidaysSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 59. Written only while PermissionsManageCallCentersSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
    Public Property PermissionsManageCallCenters() As System.Nullable(Of Boolean)
        Get
            ' Returns what was stored. HasValue separates unset from False.
            Return Me.permissionsManageCallCentersField
        End Get
        Set
            ' Stored first, so an exception from the event does not undo it.
            Me.permissionsManageCallCentersField = value
            Me.RaisePropertyChanged("PermissionsManageCallCenters")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageCallCenters. Round trip: if the element was present in the XML
    ''' read, it is present in the XML written, unless code clears this.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageCallCentersSpecified() As Boolean
        Get
            Return Me.permissionsManageCallCentersFieldSpecified
        End Get
        Set
            Me.permissionsManageCallCentersFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageCallCentersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 60. PermissionsManageCases is left out until its Specified partner is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
    Public Property PermissionsManageCases() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. A fresh record gives Nothing.
            Return Me.permissionsManageCasesField
        End Get
        Set
            ' Independent of PermissionsTransferAnyCase and PermissionsEditCaseComments.
            Me.permissionsManageCasesField = value
            Me.RaisePropertyChanged("PermissionsManageCases")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageCases, False by default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageCasesSpecified() As Boolean
        Get
            Return Me.permissionsManageCasesFieldSpecified
        End Get
        Set
            Me.permissionsManageCasesFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageCasesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 61. PermissionsManageCategories is gated by
    ''' PermissionsManageCategoriesSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
    Public Property PermissionsManageCategories() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value without a default.
            Return Me.permissionsManageCategoriesField
        End Get
        Set
            ' Accepts any state.
            Me.permissionsManageCategoriesField = value
            Me.RaisePropertyChanged("PermissionsManageCategories")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageCategories. Example: value False with gate True sends false; gate
    ''' False sends no element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageCategoriesSpecified() As Boolean
        Get
            Return Me.permissionsManageCategoriesFieldSpecified
        End Get
        Set
            Me.permissionsManageCategoriesFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageCategoriesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 62. Written only with PermissionsManageChatterMessagesSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=62)>  _
    Public Property PermissionsManageChatterMessages() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set. Its Value throws InvalidOperationException in that state.
            Return Me.permissionsManageChatterMessagesField
        End Get
        Set
            ' Stored without cross-checks against PermissionsModerateChatter.
            Me.permissionsManageChatterMessagesField = value
            Me.RaisePropertyChanged("PermissionsManageChatterMessages")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageChatterMessages. It changes only whether the value is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageChatterMessagesSpecified() As Boolean
        Get
            Return Me.permissionsManageChatterMessagesFieldSpecified
        End Get
        Set
            Me.permissionsManageChatterMessagesFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageChatterMessagesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 63. PermissionsManageContentPermissions needs its Specified partner True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
    Public Property PermissionsManageContentPermissions() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. GetValueOrDefault collapses Nothing into False.
            Return Me.permissionsManageContentPermissionsField
        End Get
        Set
            ' Any state is accepted, and setting the same value again still raises the event.
            Me.permissionsManageContentPermissionsField = value
            Me.RaisePropertyChanged("PermissionsManageContentPermissions")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageContentPermissions. A handler on this event sees the value at
    ''' whatever it already held.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageContentPermissionsSpecified() As Boolean
        Get
            Return Me.permissionsManageContentPermissionsFieldSpecified
        End Get
        Set
            Me.permissionsManageContentPermissionsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageContentPermissionsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 64. Gated by PermissionsManageContentPropertiesSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
    Public Property PermissionsManageContentProperties() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable. Reading raises nothing.
            Return Me.permissionsManageContentPropertiesField
        End Get
        Set
            ' Setting Nothing while the gate is True yields a nil element.
            Me.permissionsManageContentPropertiesField = value
            Me.RaisePropertyChanged("PermissionsManageContentProperties")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageContentProperties. It is False on a new record.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageContentPropertiesSpecified() As Boolean
        Get
            Return Me.permissionsManageContentPropertiesFieldSpecified
        End Get
        Set
            Me.permissionsManageContentPropertiesFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageContentPropertiesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 65. PermissionsManageContentTypes is written only while its Specified partner is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
    Public Property PermissionsManageContentTypes() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored flag. Check HasValue before treating it as a Boolean.
            Return Me.permissionsManageContentTypesField
        End Get
        Set
            ' Overwrites the old value, which is not kept anywhere.
            Me.permissionsManageContentTypesField = value
            Me.RaisePropertyChanged("PermissionsManageContentTypes")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageContentTypes. Clearing it keeps the value for a later True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageContentTypesSpecified() As Boolean
        Get
            Return Me.permissionsManageContentTypesFieldSpecified
        End Get
        Set
            Me.permissionsManageContentTypesFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageContentTypesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 66. PermissionsManageCssUsers needs PermissionsManageCssUsersSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
    Public Property PermissionsManageCssUsers() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value, which is Nothing on a fresh record.
            Return Me.permissionsManageCssUsersField
        End Get
        Set
            ' Accepts any state.
            Me.permissionsManageCssUsersField = value
            Me.RaisePropertyChanged("PermissionsManageCssUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageCssUsers. Gate True with value True writes an element containing
    ''' true.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageCssUsersSpecified() As Boolean
        Get
            Return Me.permissionsManageCssUsersFieldSpecified
        End Get
        Set
            Me.permissionsManageCssUsersFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageCssUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 67. PermissionsManageCustomReportTypes is left out while its Specified partner
    ''' is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
    Public Property PermissionsManageCustomReportTypes() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. If PermissionsManageCustomReportTypes Then treats Nothing
            ' as False.
            Return Me.permissionsManageCustomReportTypesField
        End Get
        Set
            ' Stored with no relation to PermissionsEditReports.
            Me.permissionsManageCustomReportTypesField = value
            Me.RaisePropertyChanged("PermissionsManageCustomReportTypes")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageCustomReportTypes. A record read without the element keeps it
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageCustomReportTypesSpecified() As Boolean
        Get
            Return Me.permissionsManageCustomReportTypesFieldSpecified
        End Get
        Set
            Me.permissionsManageCustomReportTypesFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageCustomReportTypesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 68. Written only together with PermissionsManageDashboardsSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
    Public Property PermissionsManageDashboards() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable unchanged.
            Return Me.permissionsManageDashboardsField
        End Get
        Set
            ' If the event that follows throws, the value is already stored.
            Me.permissionsManageDashboardsField = value
            Me.RaisePropertyChanged("PermissionsManageDashboards")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageDashboards. It is independent of PermissionsViewMyTeamsDashboards
    ''' and its gate.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageDashboardsSpecified() As Boolean
        Get
            Return Me.permissionsManageDashboardsFieldSpecified
        End Get
        Set
            Me.permissionsManageDashboardsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageDashboardsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 69. PermissionsManageDataCategories is gated by its Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
    Public Property PermissionsManageDataCategories() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set or read.
            Return Me.permissionsManageDataCategoriesField
        End Get
        Set
            ' Independent of PermissionsViewDataCategories. Changing one never changes the other.
            Me.permissionsManageDataCategoriesField = value
            Me.RaisePropertyChanged("PermissionsManageDataCategories")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageDataCategories. Example: with value True, setting this False after
    ''' reading drops the element on write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageDataCategoriesSpecified() As Boolean
        Get
            Return Me.permissionsManageDataCategoriesFieldSpecified
        End Get
        Set
            Me.permissionsManageDataCategoriesFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageDataCategoriesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 70. PermissionsManageDataIntegrations needs its Specified partner True to be
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
    Public Property PermissionsManageDataIntegrations() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Comparisons with an unset value yield Nothing.
            Return Me.permissionsManageDataIntegrationsField
        End Get
        Set
            ' Accepts any state.
            Me.permissionsManageDataIntegrationsField = value
            Me.RaisePropertyChanged("PermissionsManageDataIntegrations")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageDataIntegrations. Its event is raised on every assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageDataIntegrationsSpecified() As Boolean
        Get
            Return Me.permissionsManageDataIntegrationsFieldSpecified
        End Get
        Set
            Me.permissionsManageDataIntegrationsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageDataIntegrationsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 71. Written only while PermissionsManageEmailClientConfigSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
    Public Property PermissionsManageEmailClientConfig() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored flag. HasValue tells whether a value is present.
            Return Me.permissionsManageEmailClientConfigField
        End Get
        Set
            ' Setting Nothing leaves the gate as it is.
            Me.permissionsManageEmailClientConfigField = value
            Me.RaisePropertyChanged("PermissionsManageEmailClientConfig")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageEmailClientConfig. It is False until set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageEmailClientConfigSpecified() As Boolean
        Get
            Return Me.permissionsManageEmailClientConfigFieldSpecified
        End Get
        Set
            Me.permissionsManageEmailClientConfigFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageEmailClientConfigSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 72. PermissionsManageInteraction is left out until its Specified partner is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
    Public Property PermissionsManageInteraction() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value, with no event on read.
            Return Me.permissionsManageInteractionField
        End Get
        Set
            ' Stored first, then announced under this name.
            Me.permissionsManageInteractionField = value
            Me.RaisePropertyChanged("PermissionsManageInteraction")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageInteraction. Clearing it hides the value from the XML without
    ''' erasing it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageInteractionSpecified() As Boolean
        Get
            Return Me.permissionsManageInteractionFieldSpecified
        End Get
        Set
            Me.permissionsManageInteractionFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageInteractionSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 73. PermissionsManageLeads is gated by PermissionsManageLeadsSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=73)>  _
    Public Property PermissionsManageLeads() As System.Nullable(Of Boolean)
        Get
            ' Nothing on a fresh record, and its Value throws then.
            Return Me.permissionsManageLeadsField
        End Get
        Set
            ' Independent of PermissionsImportLeads and PermissionsTransferAnyLead.
            Me.permissionsManageLeadsField = value
            Me.RaisePropertyChanged("PermissionsManageLeads")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageLeads. Reading XML that contains the element sets it True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageLeadsSpecified() As Boolean
        Get
            Return Me.permissionsManageLeadsFieldSpecified
        End Get
        Set
            Me.permissionsManageLeadsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageLeadsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 74. Written only with PermissionsManageMobileSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=74)>  _
    Public Property PermissionsManageMobile() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value unchanged.
            Return Me.permissionsManageMobileField
        End Get
        Set
            ' Any state is accepted, and no event is skipped for equal values.
            Me.permissionsManageMobileField = value
            Me.RaisePropertyChanged("PermissionsManageMobile")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageMobile. Gate True with value Nothing writes nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageMobileSpecified() As Boolean
        Get
            Return Me.permissionsManageMobileFieldSpecified
        End Get
        Set
            Me.permissionsManageMobileFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageMobileSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 75. PermissionsManageNetworks needs its Specified partner True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=75)>  _
    Public Property PermissionsManageNetworks() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable. GetValueOrDefault turns Nothing into False.
            Return Me.permissionsManageNetworksField
        End Get
        Set
            ' Accepts any state.
            Me.permissionsManageNetworksField = value
            Me.RaisePropertyChanged("PermissionsManageNetworks")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageNetworks. Two calls are needed to set a value and have it written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageNetworksSpecified() As Boolean
        Get
            Return Me.permissionsManageNetworksFieldSpecified
        End Get
        Set
            Me.permissionsManageNetworksFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageNetworksSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 76. Gated by PermissionsManageRemoteAccessSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=76)>  _
    Public Property PermissionsManageRemoteAccess() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Reading has no side effects.
            Return Me.permissionsManageRemoteAccessField
        End Get
        Set
            ' If the next event throws, the value stays stored.
            Me.permissionsManageRemoteAccessField = value
            Me.RaisePropertyChanged("PermissionsManageRemoteAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageRemoteAccess. It is False on a fresh record.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageRemoteAccessSpecified() As Boolean
        Get
            Return Me.permissionsManageRemoteAccessFieldSpecified
        End Get
        Set
            Me.permissionsManageRemoteAccessFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageRemoteAccessSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 77. PermissionsManageSolutions is written only while its Specified partner is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=77)>  _
    Public Property PermissionsManageSolutions() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set, so check HasValue first.
            Return Me.permissionsManageSolutionsField
        End Get
        Set
            ' Stored with no relation to PermissionsSolutionImport.
            Me.permissionsManageSolutionsField = value
            Me.RaisePropertyChanged("PermissionsManageSolutions")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageSolutions. A round trip keeps presence: read with the element,
    ''' written with it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageSolutionsSpecified() As Boolean
        Get
            Return Me.permissionsManageSolutionsFieldSpecified
        End Get
        Set
            Me.permissionsManageSolutionsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageSolutionsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 78. PermissionsManageUsers needs PermissionsManageUsersSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=78)>  _
    Public Property PermissionsManageUsers() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. An unset flag reads as Nothing, not False.
            Return Me.permissionsManageUsersField
        End Get
        Set
            ' No dependency on PermissionsResetPasswords or any other flag is applied.
            Me.permissionsManageUsersField = value
            Me.RaisePropertyChanged("PermissionsManageUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsManageUsers. Example: to send false, set the value False and this True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsManageUsersSpecified() As Boolean
        Get
            Return Me.permissionsManageUsersFieldSpecified
        End Get
        Set
            Me.permissionsManageUsersFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsManageUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 79. PermissionsMassInlineEdit is left out while its Specified partner is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=79)>  _
    Public Property PermissionsMassInlineEdit() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable unchanged.
            Return Me.permissionsMassInlineEditField
        End Get
        Set
            ' Accepts any state, and the gate is unaffected.
            Me.permissionsMassInlineEditField = value
            Me.RaisePropertyChanged("PermissionsMassInlineEdit")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsMassInlineEdit. Setting it to its current value still raises the event.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsMassInlineEditSpecified() As Boolean
        Get
            Return Me.permissionsMassInlineEditFieldSpecified
        End Get
        Set
            Me.permissionsMassInlineEditFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsMassInlineEditSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 80. Written only together with PermissionsModerateChatterSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=80)>  _
    Public Property PermissionsModerateChatter() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set, and If PermissionsModerateChatter Then skips the branch then.
            Return Me.permissionsModerateChatterField
        End Get
        Set
            ' Stored without checking PermissionsManageChatterMessages.
            Me.permissionsModerateChatterField = value
            Me.RaisePropertyChanged("PermissionsModerateChatter")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsModerateChatter, False by default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsModerateChatterSpecified() As Boolean
        Get
            Return Me.permissionsModerateChatterFieldSpecified
        End Get
        Set
            Me.permissionsModerateChatterFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsModerateChatterSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 81. PermissionsModifyAllData is gated by its Specified partner. False without
    ''' the partner set is not written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=81)>  _
    Public Property PermissionsModifyAllData() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. HasValue distinguishes unset from False.
            Return Me.permissionsModifyAllDataField
        End Get
        Set
            ' Independent of PermissionsViewAllData. Setting one never sets the other.
            Me.permissionsModifyAllDataField = value
            Me.RaisePropertyChanged("PermissionsModifyAllData")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsModifyAllData. Example: read with the element and value True; clearing
    ''' this drops the element on write while True stays in memory.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsModifyAllDataSpecified() As Boolean
        Get
            Return Me.permissionsModifyAllDataFieldSpecified
        End Get
        Set
            Me.permissionsModifyAllDataFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsModifyAllDataSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 82. PermissionsNewReportBuilder needs its Specified partner True to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=82)>  _
    Public Property PermissionsNewReportBuilder() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored flag, with no event on read.
            Return Me.permissionsNewReportBuilderField
        End Get
        Set
            ' Any state is accepted.
            Me.permissionsNewReportBuilderField = value
            Me.RaisePropertyChanged("PermissionsNewReportBuilder")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsNewReportBuilder. Changing it never changes the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsNewReportBuilderSpecified() As Boolean
        Get
            Return Me.permissionsNewReportBuilderFieldSpecified
        End Get
        Set
            Me.permissionsNewReportBuilderFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsNewReportBuilderSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 83. Written only while PermissionsOutboundMigrationToolsUserSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=83)>  _
    Public Property PermissionsOutboundMigrationToolsUser() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable, which is Nothing on a fresh record.
            Return Me.permissionsOutboundMigrationToolsUserField
        End Get
        Set
            ' Stored as given and independent of the inbound pair.
            Me.permissionsOutboundMigrationToolsUserField = value
            Me.RaisePropertyChanged("PermissionsOutboundMigrationToolsUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsOutboundMigrationToolsUser. Gate True with value Nothing gives a nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsOutboundMigrationToolsUserSpecified() As Boolean
        Get
            Return Me.permissionsOutboundMigrationToolsUserFieldSpecified
        End Get
        Set
            Me.permissionsOutboundMigrationToolsUserFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsOutboundMigrationToolsUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 84. PermissionsPasswordNeverExpires is left out until its Specified partner is
    ''' set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=84)>  _
    Public Property PermissionsPasswordNeverExpires() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. GetValueOrDefault would report Nothing as False.
            Return Me.permissionsPasswordNeverExpiresField
        End Get
        Set
            ' If the event throws, the new value remains.
            Me.permissionsPasswordNeverExpiresField = value
            Me.RaisePropertyChanged("PermissionsPasswordNeverExpires")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsPasswordNeverExpires. When the element is absent on read this stays
    ''' False, so the absence survives a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsPasswordNeverExpiresSpecified() As Boolean
        Get
            Return Me.permissionsPasswordNeverExpiresFieldSpecified
        End Get
        Set
            Me.permissionsPasswordNeverExpiresFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsPasswordNeverExpiresSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 85. PermissionsPortalSuperUser is gated by PermissionsPortalSuperUserSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=85)>  _
    Public Property PermissionsPortalSuperUser() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Check HasValue before .Value.
            Return Me.permissionsPortalSuperUserField
        End Get
        Set
            ' Independent of PermissionsDelegatedPortalUserAdmin.
            Me.permissionsPortalSuperUserField = value
            Me.RaisePropertyChanged("PermissionsPortalSuperUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsPortalSuperUser. It is set by reading XML that has the element, or by
    ''' code.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsPortalSuperUserSpecified() As Boolean
        Get
            Return Me.permissionsPortalSuperUserFieldSpecified
        End Get
        Set
            Me.permissionsPortalSuperUserFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsPortalSuperUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 86. Written only with PermissionsPublishPackagingSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=86)>  _
    Public Property PermissionsPublishPackaging() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set or read.
            Return Me.permissionsPublishPackagingField
        End Get
        Set
            ' Accepts any state, and equal values still raise the event.
            Me.permissionsPublishPackagingField = value
            Me.RaisePropertyChanged("PermissionsPublishPackaging")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsPublishPackaging. Clearing it keeps the value but stops it being
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsPublishPackagingSpecified() As Boolean
        Get
            Return Me.permissionsPublishPackagingFieldSpecified
        End Get
        Set
            Me.permissionsPublishPackagingFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsPublishPackagingSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 87. PermissionsResetPasswords needs its Specified partner True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=87)>  _
    Public Property PermissionsResetPasswords() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable unchanged.
            Return Me.permissionsResetPasswordsField
        End Get
        Set
            ' Setting Nothing while the gate is True sends nil.
            Me.permissionsResetPasswordsField = value
            Me.RaisePropertyChanged("PermissionsResetPasswords")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsResetPasswords. It is False on a new record.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsResetPasswordsSpecified() As Boolean
        Get
            Return Me.permissionsResetPasswordsFieldSpecified
        End Get
        Set
            Me.permissionsResetPasswordsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsResetPasswordsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 88. Gated by PermissionsRunFlowSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=88)>  _
    Public Property PermissionsRunFlow() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Comparisons with Nothing yield Nothing.
            Return Me.permissionsRunFlowField
        End Get
        Set
            ' Stored with no relation to PermissionsFlowUFLRequired.
            Me.permissionsRunFlowField = value
            Me.RaisePropertyChanged("PermissionsRunFlow")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsRunFlow. Setting both value and gate raises two events.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsRunFlowSpecified() As Boolean
        Get
            Return Me.permissionsRunFlowFieldSpecified
        End Get
        Set
            Me.permissionsRunFlowFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsRunFlowSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 89. PermissionsRunReports is written only while its Specified partner is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=89)>  _
    Public Property PermissionsRunReports() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. A fresh record gives Nothing.
            Return Me.permissionsRunReportsField
        End Get
        Set
            ' Independent of PermissionsScheduleReports and PermissionsEditReports.
            Me.permissionsRunReportsField = value
            Me.RaisePropertyChanged("PermissionsRunReports")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsRunReports. Example: value True with gate True gives an element
    ''' containing true.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsRunReportsSpecified() As Boolean
        Get
            Return Me.permissionsRunReportsFieldSpecified
        End Get
        Set
            Me.permissionsRunReportsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsRunReportsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 90. PermissionsScheduleJob needs PermissionsScheduleJobSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=90)>  _
    Public Property PermissionsScheduleJob() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored flag without a default.
            Return Me.permissionsScheduleJobField
        End Get
        Set
            ' If the event throws, the value is already stored.
            Me.permissionsScheduleJobField = value
            Me.RaisePropertyChanged("PermissionsScheduleJob")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsScheduleJob. Clearing it does not clear the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsScheduleJobSpecified() As Boolean
        Get
            Return Me.permissionsScheduleJobFieldSpecified
        End Get
        Set
            Me.permissionsScheduleJobFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsScheduleJobSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 91. PermissionsScheduleReports is left out while its Specified partner is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=91)>  _
    Public Property PermissionsScheduleReports() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set, and its Value throws in that state.
            Return Me.permissionsScheduleReportsField
        End Get
        Set
            ' Accepts any state.
            Me.permissionsScheduleReportsField = value
            Me.RaisePropertyChanged("PermissionsScheduleReports")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsScheduleReports, False by default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsScheduleReportsSpecified() As Boolean
        Get
            Return Me.permissionsScheduleReportsFieldSpecified
        End Get
        Set
            Me.permissionsScheduleReportsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsScheduleReportsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 92. Written only together with PermissionsSendSitRequestsSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=92)>  _
    Public Property PermissionsSendSitRequests() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. Reading raises nothing.
            Return Me.permissionsSendSitRequestsField
        End Get
        Set
            ' Stored as given, and the gate keeps its old value.
            Me.permissionsSendSitRequestsField = value
            Me.RaisePropertyChanged("PermissionsSendSitRequests")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsSendSitRequests. Gate True with Nothing gives nil; gate False gives no
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsSendSitRequestsSpecified() As Boolean
        Get
            Return Me.permissionsSendSitRequestsFieldSpecified
        End Get
        Set
            Me.permissionsSendSitRequestsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsSendSitRequestsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 93. PermissionsSolutionImport is gated by its Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=93)>  _
    Public Property PermissionsSolutionImport() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable. HasValue tells unset from False.
            Return Me.permissionsSolutionImportField
        End Get
        Set
            ' Independent of PermissionsManageSolutions.
            Me.permissionsSolutionImportField = value
            Me.RaisePropertyChanged("PermissionsSolutionImport")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsSolutionImport. Its event fires on every assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsSolutionImportSpecified() As Boolean
        Get
            Return Me.permissionsSolutionImportFieldSpecified
        End Get
        Set
            Me.permissionsSolutionImportFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsSolutionImportSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 94. PermissionsTransferAnyCase needs its Specified partner True to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=94)>  _
    Public Property PermissionsTransferAnyCase() As System.Nullable(Of Boolean)
        Get
            ' Nothing on a fresh record.
            Return Me.permissionsTransferAnyCaseField
        End Get
        Set
            ' Stored without checking PermissionsManageCases.
            Me.permissionsTransferAnyCaseField = value
            Me.RaisePropertyChanged("PermissionsTransferAnyCase")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsTransferAnyCase. Set it True with the value to send either Boolean.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsTransferAnyCaseSpecified() As Boolean
        Get
            Return Me.permissionsTransferAnyCaseFieldSpecified
        End Get
        Set
            Me.permissionsTransferAnyCaseFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsTransferAnyCaseSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 95. Written only while PermissionsTransferAnyEntitySpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=95)>  _
    Public Property PermissionsTransferAnyEntity() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value unchanged.
            Return Me.permissionsTransferAnyEntityField
        End Get
        Set
            ' Independent of the TransferAnyCase and TransferAnyLead pairs.
            Me.permissionsTransferAnyEntityField = value
            Me.RaisePropertyChanged("PermissionsTransferAnyEntity")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsTransferAnyEntity. Round trip: absent on read means absent on write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsTransferAnyEntitySpecified() As Boolean
        Get
            Return Me.permissionsTransferAnyEntityFieldSpecified
        End Get
        Set
            Me.permissionsTransferAnyEntityFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsTransferAnyEntitySpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 96. PermissionsTransferAnyLead is left out until its Specified partner is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=96)>  _
    Public Property PermissionsTransferAnyLead() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. GetValueOrDefault maps Nothing to False.
            Return Me.permissionsTransferAnyLeadField
        End Get
        Set
            ' Accepts any state.
            Me.permissionsTransferAnyLeadField = value
            Me.RaisePropertyChanged("PermissionsTransferAnyLead")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsTransferAnyLead, False by default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsTransferAnyLeadSpecified() As Boolean
        Get
            Return Me.permissionsTransferAnyLeadFieldSpecified
        End Get
        Set
            Me.permissionsTransferAnyLeadFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsTransferAnyLeadSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 97. PermissionsTwoFactorApi is gated by PermissionsTwoFactorApiSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=97)>  _
    Public Property PermissionsTwoFactorApi() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set, and If PermissionsTwoFactorApi Then treats that as False.
            Return Me.permissionsTwoFactorApiField
        End Get
        Set
            ' Stored with no relation to PermissionsForceTwoFactor.
            Me.permissionsTwoFactorApiField = value
            Me.RaisePropertyChanged("PermissionsTwoFactorApi")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsTwoFactorApi. Clearing it keeps the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsTwoFactorApiSpecified() As Boolean
        Get
            Return Me.permissionsTwoFactorApiFieldSpecified
        End Get
        Set
            Me.permissionsTwoFactorApiFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsTwoFactorApiSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 98. Written only with PermissionsUseTeamReassignWizardsSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=98)>  _
    Public Property PermissionsUseTeamReassignWizards() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable, so check HasValue first.
            Return Me.permissionsUseTeamReassignWizardsField
        End Get
        Set
            ' If the following event throws, the value stays stored.
            Me.permissionsUseTeamReassignWizardsField = value
            Me.RaisePropertyChanged("PermissionsUseTeamReassignWizards")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsUseTeamReassignWizards. Gate True with value False gives an element
    ''' containing false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsUseTeamReassignWizardsSpecified() As Boolean
        Get
            Return Me.permissionsUseTeamReassignWizardsFieldSpecified
        End Get
        Set
            Me.permissionsUseTeamReassignWizardsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsUseTeamReassignWizardsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 99. PermissionsViewAllData needs its Specified partner True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=99)>  _
    Public Property PermissionsViewAllData() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value. A fresh record gives Nothing.
            Return Me.permissionsViewAllDataField
        End Get
        Set
            ' Independent of PermissionsModifyAllData.
            Me.permissionsViewAllDataField = value
            Me.RaisePropertyChanged("PermissionsViewAllData")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsViewAllData. Reading XML that contains the element sets it True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsViewAllDataSpecified() As Boolean
        Get
            Return Me.permissionsViewAllDataFieldSpecified
        End Get
        Set
            Me.permissionsViewAllDataFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsViewAllDataSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 100. Gated by PermissionsViewContentSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=100)>  _
    Public Property PermissionsViewContent() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored value unchanged.
            Return Me.permissionsViewContentField
        End Get
        Set
            ' Independent of PermissionsContentAdministrator.
            Me.permissionsViewContentField = value
            Me.RaisePropertyChanged("PermissionsViewContent")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsViewContent. Its setter leaves the value untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsViewContentSpecified() As Boolean
        Get
            Return Me.permissionsViewContentFieldSpecified
        End Get
        Set
            Me.permissionsViewContentFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsViewContentSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 101. PermissionsViewDataCategories is written only while its Specified partner
    ''' is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=101)>  _
    Public Property PermissionsViewDataCategories() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set, so compare with HasValue rather than = False.
            Return Me.permissionsViewDataCategoriesField
        End Get
        Set
            ' Accepts any state, and equal values still raise the event.
            Me.permissionsViewDataCategoriesField = value
            Me.RaisePropertyChanged("PermissionsViewDataCategories")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsViewDataCategories. Clearing it drops the element but keeps the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsViewDataCategoriesSpecified() As Boolean
        Get
            Return Me.permissionsViewDataCategoriesFieldSpecified
        End Get
        Set
            Me.permissionsViewDataCategoriesFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsViewDataCategoriesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 102. PermissionsViewHelpLink needs PermissionsViewHelpLinkSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=102)>  _
    Public Property PermissionsViewHelpLink() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored flag.
            Return Me.permissionsViewHelpLinkField
        End Get
        Set
            ' Setting Nothing while the gate is True writes nil.
            Me.permissionsViewHelpLinkField = value
            Me.RaisePropertyChanged("PermissionsViewHelpLink")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsViewHelpLink. It is False on a new record.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsViewHelpLinkSpecified() As Boolean
        Get
            Return Me.permissionsViewHelpLinkFieldSpecified
        End Get
        Set
            Me.permissionsViewHelpLinkFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsViewHelpLinkSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 103. PermissionsViewMyTeamsDashboards is left out while its Specified partner is
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=103)>  _
    Public Property PermissionsViewMyTeamsDashboards() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable unchanged.
            Return Me.permissionsViewMyTeamsDashboardsField
        End Get
        Set
            ' Independent of PermissionsManageDashboards.
            Me.permissionsViewMyTeamsDashboardsField = value
            Me.RaisePropertyChanged("PermissionsViewMyTeamsDashboards")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsViewMyTeamsDashboards. Setting both value and gate takes two calls and
    ''' raises two events.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsViewMyTeamsDashboardsSpecified() As Boolean
        Get
            Return Me.permissionsViewMyTeamsDashboardsFieldSpecified
        End Get
        Set
            Me.permissionsViewMyTeamsDashboardsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsViewMyTeamsDashboardsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 104, the last flag. Written only together with PermissionsViewSetupSpecified =
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=104)>  _
    Public Property PermissionsViewSetup() As System.Nullable(Of Boolean)
        Get
            ' Nothing until set, and its Value throws then.
            Return Me.permissionsViewSetupField
        End Get
        Set
            ' Stored first with the event second, as in every setter of the class.
            Me.permissionsViewSetupField = value
            Me.RaisePropertyChanged("PermissionsViewSetup")
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for PermissionsViewSetup. Example: value True with gate True gives an element
    ''' containing true; with gate False there is none.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsViewSetupSpecified() As Boolean
        Get
            Return Me.permissionsViewSetupFieldSpecified
        End Get
        Set
            Me.permissionsViewSetupFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsViewSetupSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The property shares its name with its type. In an As clause, Profile still means the
    ''' type, because Visual Basic looks names up among types there; in an expression inside
    ''' this class, Profile means this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=105)>  _
    Public Property Profile() As Profile
        Get
            ' Returns the Profile object as stored. It is not fetched by ProfileId.
            Return Me.profileField
        End Get
        Set
            ' Storing a Profile does not write ProfileId, so the two can name different profiles.
            Me.profileField = value
            ' The literal names the property, not the type, even though both are spelled Profile.
            Me.RaisePropertyChanged("Profile")
        End Set
    End Property
    
    ''' <summary>
    ''' ProfileId is kept apart from Profile. Setting one leaves the other as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=106)>  _
    Public Property ProfileId() As String
        Get
            ' Returns the id string as stored.
            Return Me.profileIdField
        End Get
        Set
            ' No format check is made, so the id is kept as given.
            Me.profileIdField = value
            Me.RaisePropertyChanged("ProfileId")
        End Set
    End Property
    
    ''' <summary>
    ''' SetupEntityAccessItems is a QueryResult, written as nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=107)>  _
    Public Property SetupEntityAccessItems() As QueryResult
        Get
            ' Returns the QueryResult as stored.
            Return Me.setupEntityAccessItemsField
        End Get
        Set
            ' Replaces the whole QueryResult. Nothing here leads to a nil element.
            Me.setupEntityAccessItemsField = value
            Me.RaisePropertyChanged("SetupEntityAccessItems")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp is written only while SystemModstampSpecified is True, like the other
    ''' dates.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=108)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Nothing until set, so test HasValue first.
            Return Me.systemModstampField
        End Get
        Set
            ' Leaves SystemModstampSpecified unchanged, so a date set here alone is not written.
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' The reader sets this True when SystemModstamp is present in incoming XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            ' Plain read of the gate.
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' Changes only whether SystemModstamp is written. The stored date is untouched.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' UserLicense has the same name-as-type case as Profile: UserLicense in an As clause names
    ''' the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=109)>  _
    Public Property UserLicense() As UserLicense
        Get
            ' Returns the UserLicense object as stored. It is not looked up by UserLicenseId.
            Return Me.userLicenseField
        End Get
        Set
            ' Does not fill in UserLicenseId.
            Me.userLicenseField = value
            ' The literal names the property, though the type shares the spelling.
            Me.RaisePropertyChanged("UserLicense")
        End Set
    End Property
    
    ''' <summary>
    ''' Highest Order in the class at 110. A new element placed after it takes 111. One placed
    ''' earlier needs the later Order values shifted so the sequence still matches the schema.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=110)>  _
    Public Property UserLicenseId() As String
        Get
            ' Returns the id as stored.
            Return Me.userLicenseIdField
        End Get
        Set
            ' Stored without a check and not linked to UserLicense.
            Me.userLicenseIdField = value
            Me.RaisePropertyChanged("UserLicenseId")
        End Set
    End Property
End Class
