
' Holds one record of the PermissionSetLicense schema type, whose public properties XmlSerializer
' writes and reads as SOAP elements placed by Order, from 0 for CreatedBy to 107 for UsedLicenses.
' One private field backs each property, and each setter stores the value and then passes its own
' property name to RaisePropertyChanged. String, User and QueryResult elements go out on every
' serialization, while each Date, Boolean and Integer element goes out only while its Specified
' flag is True. Value and flag are set independently, so code that builds a record sets both, and
' the serializer sets both through these same setters when it reads an element.
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class PermissionSetLicense
    Inherits sObject
    
    ''' <summary>
    ''' This partial class maps one record to the schema type named PermissionSetLicense in the
    ''' namespace given by its XmlType attribute. That attribute sets no TypeName, so the class
    ''' name is the schema type name, and renaming the class or changing the namespace breaks
    ''' the match with the schema. Every element property carries an explicit Order.
    ''' XmlSerializer throws InvalidOperationException when it builds a serializer for a type
    ''' where some element members have an Order and others do not, so any element property
    ''' added here or in another part of this partial class needs one too. DebuggerStepThrough
    ''' makes stepping into these accessors pass over them. Serializable lets formatters copy
    ''' the private fields below, Specified flags included.
    ''' </summary>
    Private createdByField As User
    
    ''' <summary>
    ''' Nothing until assigned, so a freshly built record sends CreatedById as a nil element rather
    ''' than leaving it out.
    ''' </summary>
    Private createdByIdField As String
    
    ''' <summary>
    ''' Each Nullable field from here on has a Boolean ...FieldSpecified partner, and together
    ''' they give three wire states. With the flag False, the element is left out entirely. With
    ''' the flag True and Nothing, the element is written with xsi:nil="true". With the flag
    ''' True and a value, that value is written.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Boolean fields start False. So a newly constructed record writes none of its date,
    ''' Boolean or Integer elements until each matching Specified property is set True. The
    ''' String, User and QueryResult members have no flag and are written on every
    ''' serialization.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' No setter code trims or normalizes this string, so leading and trailing spaces assigned to
    ''' DeveloperName are stored and sent with it.
    ''' </summary>
    Private developerNameField As String
    
    ''' <summary>
    ''' Only the ExpirationDate accessors read or write this field. Whether its value reaches the
    ''' output is decided by expirationDateFieldSpecified below, not by this field being Nothing.
    ''' </summary>
    Private expirationDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' The ExpirationDate setter never clears this flag. A record that once sent a date, and whose
    ''' ExpirationDate is later set back to Nothing, therefore sends a nil element afterwards
    ''' instead of leaving it out.
    ''' </summary>
    Private expirationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds Nothing, True or False in memory. Together with the flag below, the record can be
    ''' written as no element, nil, true or false, and Nothing maps to the first or second of those
    ''' depending only on the flag.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Starts as Nothing, so Language is sent as a nil element until some string is assigned.
    ''' </summary>
    Private languageField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Starts at Nothing with its flag False, so a new record writes no LastModifiedDate element at
    ''' all, not even a nil one.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private masterLabelField As String
    
    ''' <summary>
    ''' First of 91 value-and-flag field pairs that back the properties with Orders 11 through 101.
    ''' The order in which fields are declared has no effect on the XML; only the Order values on
    ''' the properties place the elements.
    ''' </summary>
    Private maximumPermissionsApiEnabledField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Each flag in this block starts False, so a new record writes none of the 91 permissions
    ''' until that permission's own flag is set.
    ''' </summary>
    Private maximumPermissionsApiEnabledFieldSpecified As Boolean
    
    Private maximumPermissionsApiUserOnlyField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsApiUserOnlyFieldSpecified As Boolean
    
    Private maximumPermissionsAssignTopicsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsAssignTopicsFieldSpecified As Boolean
    
    Private maximumPermissionsAuthorApexField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsAuthorApexFieldSpecified As Boolean
    
    Private maximumPermissionsBulkApiHardDeleteField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsBulkApiHardDeleteFieldSpecified As Boolean
    
    Private maximumPermissionsCanInsertFeedSystemFieldsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsCanInsertFeedSystemFieldsFieldSpecified As Boolean
    
    Private maximumPermissionsCanUseNewDashboardBuilderField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsCanUseNewDashboardBuilderFieldSpecified As Boolean
    
    Private maximumPermissionsChatterFileLinkField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsChatterFileLinkFieldSpecified As Boolean
    
    Private maximumPermissionsChatterInternalUserField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsChatterInternalUserFieldSpecified As Boolean
    
    Private maximumPermissionsChatterInviteExternalUsersField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsChatterInviteExternalUsersFieldSpecified As Boolean
    
    Private maximumPermissionsChatterOwnGroupsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsChatterOwnGroupsFieldSpecified As Boolean
    
    Private maximumPermissionsConnectOrgToEnvironmentHubField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsConnectOrgToEnvironmentHubFieldSpecified As Boolean
    
    Private maximumPermissionsContentAdministratorField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsContentAdministratorFieldSpecified As Boolean
    
    Private maximumPermissionsConvertLeadsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsConvertLeadsFieldSpecified As Boolean
    
    Private maximumPermissionsCreateCustomizeFiltersField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsCreateCustomizeFiltersFieldSpecified As Boolean
    
    Private maximumPermissionsCreatePackagingField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsCreatePackagingFieldSpecified As Boolean
    
    Private maximumPermissionsCreateTopicsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsCreateTopicsFieldSpecified As Boolean
    
    Private maximumPermissionsCreateWorkspacesField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsCreateWorkspacesFieldSpecified As Boolean
    
    Private maximumPermissionsCustomMobileAppsAccessField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsCustomMobileAppsAccessFieldSpecified As Boolean
    
    Private maximumPermissionsCustomSidebarOnAllPagesField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsCustomSidebarOnAllPagesFieldSpecified As Boolean
    
    Private maximumPermissionsCustomizeApplicationField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsCustomizeApplicationFieldSpecified As Boolean
    
    Private maximumPermissionsDelegatedPortalUserAdminField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsDelegatedPortalUserAdminFieldSpecified As Boolean
    
    Private maximumPermissionsDeleteTopicsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsDeleteTopicsFieldSpecified As Boolean
    
    Private maximumPermissionsDistributeFromPersWkspField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsDistributeFromPersWkspFieldSpecified As Boolean
    
    Private maximumPermissionsEditCaseCommentsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEditCaseCommentsFieldSpecified As Boolean
    
    Private maximumPermissionsEditEventField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEditEventFieldSpecified As Boolean
    
    Private maximumPermissionsEditOppLineItemUnitPriceField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEditOppLineItemUnitPriceFieldSpecified As Boolean
    
    Private maximumPermissionsEditPublicDocumentsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEditPublicDocumentsFieldSpecified As Boolean
    
    Private maximumPermissionsEditReadonlyFieldsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEditReadonlyFieldsFieldSpecified As Boolean
    
    Private maximumPermissionsEditReportsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEditReportsFieldSpecified As Boolean
    
    Private maximumPermissionsEditTaskField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEditTaskFieldSpecified As Boolean
    
    Private maximumPermissionsEditTopicsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEditTopicsFieldSpecified As Boolean
    
    Private maximumPermissionsEmailAdministrationField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEmailAdministrationFieldSpecified As Boolean
    
    Private maximumPermissionsEmailTemplateManagementField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEmailTemplateManagementFieldSpecified As Boolean
    
    Private maximumPermissionsEnableNotificationsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsEnableNotificationsFieldSpecified As Boolean
    
    Private maximumPermissionsFlowUFLRequiredField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsFlowUFLRequiredFieldSpecified As Boolean
    
    Private maximumPermissionsForceTwoFactorField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsForceTwoFactorFieldSpecified As Boolean
    
    Private maximumPermissionsIdentityConnectField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsIdentityConnectFieldSpecified As Boolean
    
    Private maximumPermissionsIdentityEnabledField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsIdentityEnabledFieldSpecified As Boolean
    
    Private maximumPermissionsImportLeadsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsImportLeadsFieldSpecified As Boolean
    
    Private maximumPermissionsInboundMigrationToolsUserField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsInboundMigrationToolsUserFieldSpecified As Boolean
    
    Private maximumPermissionsInstallPackagingField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsInstallPackagingFieldSpecified As Boolean
    
    Private maximumPermissionsManageAnalyticSnapshotsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageAnalyticSnapshotsFieldSpecified As Boolean
    
    Private maximumPermissionsManageAuthProvidersField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageAuthProvidersFieldSpecified As Boolean
    
    Private maximumPermissionsManageBusinessHourHolidaysField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageBusinessHourHolidaysFieldSpecified As Boolean
    
    Private maximumPermissionsManageCallCentersField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageCallCentersFieldSpecified As Boolean
    
    Private maximumPermissionsManageCasesField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageCasesFieldSpecified As Boolean
    
    Private maximumPermissionsManageCategoriesField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageCategoriesFieldSpecified As Boolean
    
    Private maximumPermissionsManageChatterMessagesField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageChatterMessagesFieldSpecified As Boolean
    
    Private maximumPermissionsManageContentPermissionsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageContentPermissionsFieldSpecified As Boolean
    
    Private maximumPermissionsManageContentPropertiesField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageContentPropertiesFieldSpecified As Boolean
    
    Private maximumPermissionsManageContentTypesField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageContentTypesFieldSpecified As Boolean
    
    Private maximumPermissionsManageCssUsersField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageCssUsersFieldSpecified As Boolean
    
    Private maximumPermissionsManageCustomReportTypesField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageCustomReportTypesFieldSpecified As Boolean
    
    Private maximumPermissionsManageDashboardsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageDashboardsFieldSpecified As Boolean
    
    Private maximumPermissionsManageDataCategoriesField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageDataCategoriesFieldSpecified As Boolean
    
    Private maximumPermissionsManageDataIntegrationsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageDataIntegrationsFieldSpecified As Boolean
    
    Private maximumPermissionsManageEmailClientConfigField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageEmailClientConfigFieldSpecified As Boolean
    
    Private maximumPermissionsManageInteractionField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageInteractionFieldSpecified As Boolean
    
    Private maximumPermissionsManageLeadsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageLeadsFieldSpecified As Boolean
    
    Private maximumPermissionsManageMobileField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageMobileFieldSpecified As Boolean
    
    Private maximumPermissionsManageNetworksField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageNetworksFieldSpecified As Boolean
    
    Private maximumPermissionsManageRemoteAccessField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageRemoteAccessFieldSpecified As Boolean
    
    Private maximumPermissionsManageSolutionsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageSolutionsFieldSpecified As Boolean
    
    Private maximumPermissionsManageUsersField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsManageUsersFieldSpecified As Boolean
    
    Private maximumPermissionsMassInlineEditField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsMassInlineEditFieldSpecified As Boolean
    
    Private maximumPermissionsModerateChatterField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsModerateChatterFieldSpecified As Boolean
    
    Private maximumPermissionsModifyAllDataField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsModifyAllDataFieldSpecified As Boolean
    
    Private maximumPermissionsNewReportBuilderField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsNewReportBuilderFieldSpecified As Boolean
    
    Private maximumPermissionsOutboundMigrationToolsUserField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsOutboundMigrationToolsUserFieldSpecified As Boolean
    
    Private maximumPermissionsPasswordNeverExpiresField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsPasswordNeverExpiresFieldSpecified As Boolean
    
    Private maximumPermissionsPortalSuperUserField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsPortalSuperUserFieldSpecified As Boolean
    
    Private maximumPermissionsPublishPackagingField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsPublishPackagingFieldSpecified As Boolean
    
    Private maximumPermissionsResetPasswordsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsResetPasswordsFieldSpecified As Boolean
    
    Private maximumPermissionsRunFlowField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsRunFlowFieldSpecified As Boolean
    
    Private maximumPermissionsRunReportsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsRunReportsFieldSpecified As Boolean
    
    Private maximumPermissionsScheduleJobField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsScheduleJobFieldSpecified As Boolean
    
    Private maximumPermissionsScheduleReportsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsScheduleReportsFieldSpecified As Boolean
    
    Private maximumPermissionsSendSitRequestsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsSendSitRequestsFieldSpecified As Boolean
    
    Private maximumPermissionsSolutionImportField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsSolutionImportFieldSpecified As Boolean
    
    Private maximumPermissionsTransferAnyCaseField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsTransferAnyCaseFieldSpecified As Boolean
    
    Private maximumPermissionsTransferAnyEntityField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsTransferAnyEntityFieldSpecified As Boolean
    
    Private maximumPermissionsTransferAnyLeadField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsTransferAnyLeadFieldSpecified As Boolean
    
    Private maximumPermissionsTwoFactorApiField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsTwoFactorApiFieldSpecified As Boolean
    
    Private maximumPermissionsUseTeamReassignWizardsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsUseTeamReassignWizardsFieldSpecified As Boolean
    
    Private maximumPermissionsViewAllDataField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsViewAllDataFieldSpecified As Boolean
    
    Private maximumPermissionsViewContentField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsViewContentFieldSpecified As Boolean
    
    Private maximumPermissionsViewDataCategoriesField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsViewDataCategoriesFieldSpecified As Boolean
    
    Private maximumPermissionsViewHelpLinkField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsViewHelpLinkFieldSpecified As Boolean
    
    Private maximumPermissionsViewMyTeamsDashboardsField As System.Nullable(Of Boolean)
    
    Private maximumPermissionsViewMyTeamsDashboardsFieldSpecified As Boolean
    
    Private maximumPermissionsViewSetupField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Last flag of the permission block. The serializer sees it only through
    ''' MaximumPermissionsViewSetupSpecified, never directly.
    ''' </summary>
    Private maximumPermissionsViewSetupFieldSpecified As Boolean
    
    ''' <summary>
    ''' Starts as Nothing, and no code in this class creates a QueryResult, so a new record sends a
    ''' nil PermissionSetLicenseAssignments element.
    ''' </summary>
    Private permissionSetLicenseAssignmentsField As QueryResult
    
    Private permissionSetLicenseKeyField As String
    
    Private statusField As String
    
    ''' <summary>
    ''' Starts at Nothing with its flag False, so SystemModstamp is absent from a new record's
    ''' output.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Nullable Integer starts as Nothing, not 0. Reading TotalLicenses on a new record gives
    ''' Nothing, while GetValueOrDefault() would give 0.
    ''' </summary>
    Private totalLicensesField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Starts False. A TotalLicenses of 10 is not sent until this flag is True as well.
    ''' </summary>
    Private totalLicensesFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of totalLicensesField. No code computes one count from the other.
    ''' </summary>
    Private usedLicensesField As System.Nullable(Of Integer)
    
    Private usedLicensesFieldSpecified As Boolean
    
    ''' <summary>
    ''' IsNullable:=True on a reference-type member means Nothing is written as an element
    ''' marked xsi:nil="true" rather than left out. So a record built in code and sent with
    ''' CreatedBy unset still carries a CreatedBy element. Order 0 makes this the first element
    ''' written from this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            ' Returns the stored object as it is. The getter never creates a User, so it yields
            ' Nothing on a new record or after Nothing was assigned.
            Return Me.createdByField
        End Get
        Set
            ' The assignment has no equality check and no validation. Assigning the value
            ' already held still raises a notification, and Nothing is accepted like any other
            ' value.
            Me.createdByField = value
            ' The notification is raised only after the field is stored, so a handler that
            ' reads CreatedBy sees the new value. The string must equal the property name
            ' exactly; a mismatch leaves listeners bound to CreatedBy unrefreshed. Renaming
            ' the property means changing this string with it.
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' CreatedById is stored apart from CreatedBy, and neither setter touches the other. Both
    ''' are written on every serialization, so they can disagree in an outgoing record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedById() As String
        Get
            ' No lookup is made through CreatedBy. The getter returns exactly the string last
            ' stored, which may be Nothing.
            Return Me.createdByIdField
        End Get
        Set
            ' Stored without trimming or format checks, so an Id of any length or content is
            ' accepted.
            Me.createdByIdField = value
            ' The serializer fills records through this setter, so this call also runs once for
            ' each CreatedById element read from a message.
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    ''' <summary>
    ''' With no DataType, this Date goes out as xs:dateTime, and the zone part comes from the
    ''' value's Kind. A Utc value at 14:30 is written with a time of 14:30:00Z. A Local value
    ''' carries the machine's offset. An Unspecified value carries no zone, so the receiver
    ''' cannot tell which zone was meant.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' A Nullable getter can return Nothing. Reading .Value on it then throws
            ' InvalidOperationException, so check HasValue first.
            Return Me.createdDateField
        End Get
        Set
            ' Storing a date here leaves CreatedDateSpecified untouched. A caller that wants
            ' the date sent must set both properties, and each raises its own notification.
            Me.createdDateField = value
            ' The name is passed even while CreatedDateSpecified is False, so listeners hear of a
            ' value that the next serialization leaves out.
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with CreatedDate only by name (the element property's name
    ''' followed by Specified) and only while the flag stays Public. If either side is renamed
    ''' or this one's access is narrowed, CreatedDate is written on every serialization, as nil
    ''' when Nothing. XmlIgnore keeps the flag itself off the wire. On reading, the serializer
    ''' sets the flag True for a CreatedDate element it finds, so a record read in and sent back
    ''' out resends the elements it received.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' The flag is not derived from CreatedDate.HasValue. A record can report True here
            ' with no date held, or False while a date is held.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Only CreatedDateSpecified is announced here. Listeners bound to CreatedDate are
            ' not told, even though this flag decides whether CreatedDate is sent.
            Me.createdDateFieldSpecified = value
            ' When a message is read, the serializer sets this flag through this setter on finding
            ' a CreatedDate element, so this call runs during reads as well as during edits.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' An empty string is written as an empty element, which differs from the nil element
    ''' written for Nothing. Whatever reads the record may treat the two differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property DeveloperName() As String
        Get
            ' Returns Nothing, an empty string or the text exactly as stored, and callers that
            ' compare it need to handle all three.
            Return Me.developerNameField
        End Get
        Set
            ' Assigning Nothing here makes the next serialization write a nil DeveloperName
            ' element.
            Me.developerNameField = value
            ' Anything thrown out of this call leaves DeveloperName already changed, because the
            ' assignment ran first.
            Me.RaisePropertyChanged("DeveloperName")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType:="date" writes the value as xs:date in yyyy-MM-dd form, dropping any time of
    ''' day. A value at 14:45 goes out as that day alone and reads back at 00:00. The other Date
    ''' properties have no DataType, so they keep their time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=4)>  _
    Public Property ExpirationDate() As System.Nullable(Of Date)
        Get
            Return Me.expirationDateField
        End Get
        Set
            ' The full Date, time included, is kept in memory; the time part is lost only when
            ' the record is serialized.
            Me.expirationDateField = value
            ' The name is passed whatever the time part holds. Two values on the same day with
            ' different times each trigger this call, yet both serialize to the same date.
            Me.RaisePropertyChanged("ExpirationDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False keeps an expiration date set in code out of the outgoing record.
    ''' Setting it True with ExpirationDate at Nothing writes an explicit nil instead.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationDateSpecified() As Boolean
        Get
            ' Reports only what was last stored or read and does not look at ExpirationDate. It
            ' can therefore be True while the date is Nothing, which serializes as nil.
            Return Me.expirationDateFieldSpecified
        End Get
        Set
            ' Nothing here updates expirationDateField; True alone is enough to make the element
            ' appear.
            Me.expirationDateFieldSpecified = value
            Me.RaisePropertyChanged("ExpirationDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing in IsDeleted does not show whether the element was absent or came in as nil.
    ''' Only IsDeletedSpecified shows whether an element was read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            ' Nothing, True or False is returned as stored. In VB, If IsDeleted Then skips its
            ' branch for Nothing, and so does If Not IsDeleted Then, because Not Nothing is still
            ' Nothing.
            Return Me.isDeletedField
        End Get
        Set
            ' False is stored as a real False, distinct from Nothing. GetValueOrDefault() erases
            ' that difference by returning False for both.
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting IsDeleted to False while this flag stays False writes nothing. The message then
    ''' carries no False at all, and the receiver cannot tell False was meant.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            ' Setting this False on a record that was read in drops IsDeleted from the next
            ' message, while the value stays in memory.
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Any string is stored as given, and no list of allowed language values is checked here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Language() As String
        Get
            ' Returns the stored text as it is; no default language is put in place of Nothing.
            Return Me.languageField
        End Get
        Set
            ' Case and spacing are kept, so two strings that differ only in case are stored as
            ' different values.
            Me.languageField = value
            Me.RaisePropertyChanged("Language")
        End Set
    End Property
    
    ''' <summary>
    ''' Like CreatedBy, this reference is written on every serialization, as nil when Nothing.
    ''' It is not kept in step with LastModifiedById.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedBy() As User
        Get
            ' Returns the stored User; this getter never fetches one from LastModifiedById.
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 8 places this element between LastModifiedBy (7) and LastModifiedDate (9). The
    ''' attribute gives no element name, so the property name is used, and renaming the property
    ''' renames the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            ' Any string is accepted, including one that does not match the Id of the object held
            ' in LastModifiedBy.
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    ''' <summary>
    ''' This Date follows the same xs:dateTime rule as CreatedDate. Nothing here checks that it
    ''' falls on or after CreatedDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' Assigning a value leaves LastModifiedDateSpecified as it was. A date set here while
            ' the flag is False is kept in memory but not written.
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            ' Changing this from True to False between two serializations removes LastModifiedDate
            ' from the second message and leaves the date itself untouched.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' MasterLabel and DeveloperName are separate strings, and neither is derived from the
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            ' A label of any length or content is accepted. Assigning Nothing makes the next
            ' message carry a nil MasterLabel element.
            Me.masterLabelField = value
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property
    
    ''' <summary>
    ''' This property and the MaximumPermissions properties after it, Orders 11 through 101,
    ''' share one shape: a Nullable Boolean element plus a Specified flag. Nothing in this class
    ''' relates any one of these permissions to another.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property MaximumPermissionsApiEnabled() As System.Nullable(Of Boolean)
        Get
            ' Nothing on a new record. VB's lifted Or gives True for Nothing Or True, and lifted
            ' And gives False for Nothing And False, but Nothing And True stays Nothing.
            Return Me.maximumPermissionsApiEnabledField
        End Get
        Set
            ' True, False and Nothing are all stored as given, and none of them changes
            ' MaximumPermissionsApiEnabledSpecified.
            Me.maximumPermissionsApiEnabledField = value
            Me.RaisePropertyChanged("MaximumPermissionsApiEnabled")
        End Set
    End Property
    
    ''' <summary>
    ''' A worked case: setting MaximumPermissionsApiEnabled to True while this flag stays False
    ''' writes no element for it, so the outgoing record says nothing about that permission.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsApiEnabledSpecified() As Boolean
        Get
            ' After a message is read, True here shows that the message held an ApiEnabled
            ' element, whether it carried a value or was nil.
            Return Me.maximumPermissionsApiEnabledFieldSpecified
        End Get
        Set
            Me.maximumPermissionsApiEnabledFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsApiEnabledSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 12 writes this element right after MaximumPermissionsApiEnabled (11) and before
    ''' MaximumPermissionsAssignTopics (13), wherever the property sits in the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property MaximumPermissionsApiUserOnly() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsApiUserOnlyField
        End Get
        Set
            Me.maximumPermissionsApiUserOnlyField = value
            Me.RaisePropertyChanged("MaximumPermissionsApiUserOnly")
        End Set
    End Property
    
    ''' <summary>
    ''' With this set True and the value left at Nothing, the record carries a nil
    ''' MaximumPermissionsApiUserOnly element. With this True and the value True, the element
    ''' carries the text true.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsApiUserOnlySpecified() As Boolean
        Get
            Return Me.maximumPermissionsApiUserOnlyFieldSpecified
        End Get
        Set
            Me.maximumPermissionsApiUserOnlyFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsApiUserOnlySpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as lowercase true or false. On reading, 1 and 0 are accepted as well, while text
    ''' such as yes makes deserialization fail with InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property MaximumPermissionsAssignTopics() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsAssignTopicsField
        End Get
        Set
            Me.maximumPermissionsAssignTopicsField = value
            Me.RaisePropertyChanged("MaximumPermissionsAssignTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' Object initializers set properties in the order listed. New PermissionSetLicense With
    ''' {.MaximumPermissionsAssignTopics = True, .MaximumPermissionsAssignTopicsSpecified = True}
    ''' runs both setters and passes two names.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsAssignTopicsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsAssignTopicsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsAssignTopicsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsAssignTopicsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable must stay True here. XmlSerializer refuses to build a serializer when a
    ''' Nullable(Of Boolean) element has IsNullable set to False, and throws
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property MaximumPermissionsAuthorApex() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsAuthorApexField
        End Get
        Set
            Me.maximumPermissionsAuthorApexField = value
            Me.RaisePropertyChanged("MaximumPermissionsAuthorApex")
        End Set
    End Property
    
    ''' <summary>
    ''' False after a read means the message had no MaximumPermissionsAuthorApex element, and the
    ''' value is then Nothing on a freshly built record.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsAuthorApexSpecified() As Boolean
        Get
            Return Me.maximumPermissionsAuthorApexFieldSpecified
        End Get
        Set
            Me.maximumPermissionsAuthorApexFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsAuthorApexSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Comparing with = follows three-valued logic. MaximumPermissionsBulkApiHardDelete = False
    ''' gives Nothing, not True, when the property holds Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property MaximumPermissionsBulkApiHardDelete() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsBulkApiHardDeleteField
        End Get
        Set
            Me.maximumPermissionsBulkApiHardDeleteField = value
            Me.RaisePropertyChanged("MaximumPermissionsBulkApiHardDelete")
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this flag is the way to leave the element out once a value is held. Assigning
    ''' Nothing to the value instead turns the output into a nil element while the flag stays True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsBulkApiHardDeleteSpecified() As Boolean
        Get
            Return Me.maximumPermissionsBulkApiHardDeleteFieldSpecified
        End Get
        Set
            Me.maximumPermissionsBulkApiHardDeleteFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsBulkApiHardDeleteSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute sets no element name, so the property name is the element name. Renaming this
    ''' property changes the element written and leaves elements that use the old name unread.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property MaximumPermissionsCanInsertFeedSystemFields() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsCanInsertFeedSystemFieldsField
        End Get
        Set
            Me.maximumPermissionsCanInsertFeedSystemFieldsField = value
            Me.RaisePropertyChanged("MaximumPermissionsCanInsertFeedSystemFields")
        End Set
    End Property
    
    ''' <summary>
    ''' Stays True after a read that found the element. Resending that record therefore repeats this
    ''' permission, nil included, unless the flag is cleared.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsCanInsertFeedSystemFieldsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsCanInsertFeedSystemFieldsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsCanInsertFeedSystemFieldsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsCanInsertFeedSystemFieldsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 17 places this element after CanInsertFeedSystemFields at 16 and before
    ''' ChatterFileLink at 18.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property MaximumPermissionsCanUseNewDashboardBuilder() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsCanUseNewDashboardBuilderField
        End Get
        Set
            Me.maximumPermissionsCanUseNewDashboardBuilderField = value
            Me.RaisePropertyChanged("MaximumPermissionsCanUseNewDashboardBuilder")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting MaximumPermissionsCanUseNewDashboardBuilder to True alone passes one name and still
    ''' sends nothing; this flag has to be set as well.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsCanUseNewDashboardBuilderSpecified() As Boolean
        Get
            Return Me.maximumPermissionsCanUseNewDashboardBuilderFieldSpecified
        End Get
        Set
            Me.maximumPermissionsCanUseNewDashboardBuilderFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsCanUseNewDashboardBuilderSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable.Equals gives a plain two-valued comparison.
    ''' MaximumPermissionsChatterFileLink.Equals(Nothing) is True when the value is Nothing, unlike
    ''' =, which yields Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property MaximumPermissionsChatterFileLink() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsChatterFileLinkField
        End Get
        Set
            Me.maximumPermissionsChatterFileLinkField = value
            Me.RaisePropertyChanged("MaximumPermissionsChatterFileLink")
        End Set
    End Property
    
    ''' <summary>
    ''' MaximumPermissionsChatterFileLink alone cannot show whether the permission was absent from
    ''' the message or nil in it; this flag tells present from absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsChatterFileLinkSpecified() As Boolean
        Get
            Return Me.maximumPermissionsChatterFileLinkFieldSpecified
        End Get
        Set
            Me.maximumPermissionsChatterFileLinkFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsChatterFileLinkSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' GetValueOrDefault() on this property yields False both when the value is False and when it
    ''' is Nothing. Check HasValue first where the difference matters.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property MaximumPermissionsChatterInternalUser() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsChatterInternalUserField
        End Get
        Set
            Me.maximumPermissionsChatterInternalUserField = value
            Me.RaisePropertyChanged("MaximumPermissionsChatterInternalUser")
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sets this flag through this setter while reading, so listeners see
    ''' MaximumPermissionsChatterInternalUserSpecified passed for each message that contains the
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsChatterInternalUserSpecified() As Boolean
        Get
            Return Me.maximumPermissionsChatterInternalUserFieldSpecified
        End Get
        Set
            Me.maximumPermissionsChatterInternalUserFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsChatterInternalUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 20 makes this the element after ChatterInternalUser (19) and before ChatterOwnGroups
    ''' (21).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property MaximumPermissionsChatterInviteExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsChatterInviteExternalUsersField
        End Get
        Set
            Me.maximumPermissionsChatterInviteExternalUsersField = value
            Me.RaisePropertyChanged("MaximumPermissionsChatterInviteExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Copying this permission to another record means copying both the value and this flag.
    ''' Copying the value alone leaves the target's flag False and the permission unsent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsChatterInviteExternalUsersSpecified() As Boolean
        Get
            Return Me.maximumPermissionsChatterInviteExternalUsersFieldSpecified
        End Get
        Set
            Me.maximumPermissionsChatterInviteExternalUsersFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsChatterInviteExternalUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' VB's If statement treats Nothing as False. If record.MaximumPermissionsChatterOwnGroups Then
    ''' therefore skips its branch both for False and for a permission never set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property MaximumPermissionsChatterOwnGroups() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsChatterOwnGroupsField
        End Get
        Set
            Me.maximumPermissionsChatterOwnGroupsField = value
            Me.RaisePropertyChanged("MaximumPermissionsChatterOwnGroups")
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, False here with the value at Nothing is what a message without this element
    ''' leaves behind.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsChatterOwnGroupsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsChatterOwnGroupsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsChatterOwnGroupsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsChatterOwnGroupsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 22 writes this element after ChatterOwnGroups (21) and before ContentAdministrator
    ''' (23).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property MaximumPermissionsConnectOrgToEnvironmentHub() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsConnectOrgToEnvironmentHubField
        End Get
        Set
            Me.maximumPermissionsConnectOrgToEnvironmentHubField = value
            Me.RaisePropertyChanged("MaximumPermissionsConnectOrgToEnvironmentHub")
        End Set
    End Property
    
    ''' <summary>
    ''' No setter checks the pairing. True here with the value Nothing is accepted and serializes as
    ''' a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsConnectOrgToEnvironmentHubSpecified() As Boolean
        Get
            Return Me.maximumPermissionsConnectOrgToEnvironmentHubFieldSpecified
        End Get
        Set
            Me.maximumPermissionsConnectOrgToEnvironmentHubFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsConnectOrgToEnvironmentHubSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Lifted Not keeps Nothing as Nothing. Not MaximumPermissionsContentAdministrator gives True
    ''' for False, False for True, and Nothing for Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property MaximumPermissionsContentAdministrator() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsContentAdministratorField
        End Get
        Set
            Me.maximumPermissionsContentAdministratorField = value
            Me.RaisePropertyChanged("MaximumPermissionsContentAdministrator")
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer matches the property name MaximumPermissionsContentAdministratorSpecified;
    ''' the private field's name plays no part.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsContentAdministratorSpecified() As Boolean
        Get
            Return Me.maximumPermissionsContentAdministratorFieldSpecified
        End Get
        Set
            Me.maximumPermissionsContentAdministratorFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsContentAdministratorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' With the value True and the flag True, the element MaximumPermissionsConvertLeads is written
    ''' with the text true at Order 24, after ContentAdministrator.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property MaximumPermissionsConvertLeads() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsConvertLeadsField
        End Get
        Set
            Me.maximumPermissionsConvertLeadsField = value
            Me.RaisePropertyChanged("MaximumPermissionsConvertLeads")
        End Set
    End Property
    
    ''' <summary>
    ''' The flag itself never travels in the XML. The receiving side's flag reflects only whether
    ''' the ConvertLeads element arrived.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsConvertLeadsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsConvertLeadsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsConvertLeadsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsConvertLeadsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 25 places this element between ConvertLeads (24) and CreatePackaging (26). Output is
    ''' only ever the text true or false; no other spelling is produced.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property MaximumPermissionsCreateCustomizeFilters() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsCreateCustomizeFiltersField
        End Get
        Set
            Me.maximumPermissionsCreateCustomizeFiltersField = value
            Me.RaisePropertyChanged("MaximumPermissionsCreateCustomizeFilters")
        End Set
    End Property
    
    ''' <summary>
    ''' A permission meant to go out as an explicit False needs this flag True. With the flag False,
    ''' the receiver sees no element and the False is never stated.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsCreateCustomizeFiltersSpecified() As Boolean
        Get
            Return Me.maximumPermissionsCreateCustomizeFiltersFieldSpecified
        End Get
        Set
            Me.maximumPermissionsCreateCustomizeFiltersFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsCreateCustomizeFiltersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Three-valued logic applies to OrElse too. Nothing OrElse True evaluates to True, but Nothing
    ''' OrElse False is Nothing, which an If treats as False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property MaximumPermissionsCreatePackaging() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsCreatePackagingField
        End Get
        Set
            Me.maximumPermissionsCreatePackagingField = value
            Me.RaisePropertyChanged("MaximumPermissionsCreatePackaging")
        End Set
    End Property
    
    ''' <summary>
    ''' Only the flag's name is passed here. Code listening only for
    ''' MaximumPermissionsCreatePackaging is not told when the permission starts or stops being
    ''' sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsCreatePackagingSpecified() As Boolean
        Get
            Return Me.maximumPermissionsCreatePackagingFieldSpecified
        End Get
        Set
            Me.maximumPermissionsCreatePackagingFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsCreatePackagingSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 27 writes this element after CreatePackaging (26) and before CreateWorkspaces (28).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property MaximumPermissionsCreateTopics() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsCreateTopicsField
        End Get
        Set
            Me.maximumPermissionsCreateTopicsField = value
            Me.RaisePropertyChanged("MaximumPermissionsCreateTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' When a record read from one message is sent again, this flag is still True, so the element
    ''' is resent even if the caller never touched CreateTopics.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsCreateTopicsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsCreateTopicsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsCreateTopicsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsCreateTopicsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing clears the value but not the flag, so a flagged permission set to Nothing
    ''' is sent as nil rather than dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property MaximumPermissionsCreateWorkspaces() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsCreateWorkspacesField
        End Get
        Set
            Me.maximumPermissionsCreateWorkspacesField = value
            Me.RaisePropertyChanged("MaximumPermissionsCreateWorkspaces")
        End Set
    End Property
    
    ''' <summary>
    ''' Two records can hold equal values here and still serialize differently, because this flag
    ''' alone decides whether the element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsCreateWorkspacesSpecified() As Boolean
        Get
            Return Me.maximumPermissionsCreateWorkspacesFieldSpecified
        End Get
        Set
            Me.maximumPermissionsCreateWorkspacesFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsCreateWorkspacesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 29 places this element after CreateWorkspaces (28) and before CustomSidebarOnAllPages
    ''' (30); Order, not its place in the class, fixes the position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property MaximumPermissionsCustomMobileAppsAccess() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsCustomMobileAppsAccessField
        End Get
        Set
            Me.maximumPermissionsCustomMobileAppsAccessField = value
            Me.RaisePropertyChanged("MaximumPermissionsCustomMobileAppsAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' Starts False on a new record, so CustomMobileAppsAccess is absent from the output until
    ''' something sets this True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsCustomMobileAppsAccessSpecified() As Boolean
        Get
            Return Me.maximumPermissionsCustomMobileAppsAccessFieldSpecified
        End Get
        Set
            Me.maximumPermissionsCustomMobileAppsAccessFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsCustomMobileAppsAccessSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' An implicit or CBool narrowing of this property to Boolean throws when it holds Nothing,
    ''' while GetValueOrDefault() gives False instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property MaximumPermissionsCustomSidebarOnAllPages() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsCustomSidebarOnAllPagesField
        End Get
        Set
            Me.maximumPermissionsCustomSidebarOnAllPagesField = value
            Me.RaisePropertyChanged("MaximumPermissionsCustomSidebarOnAllPages")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this False and then True again between serializations has no other effect. The
    ''' element reappears with whatever CustomSidebarOnAllPages holds at that time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsCustomSidebarOnAllPagesSpecified() As Boolean
        Get
            Return Me.maximumPermissionsCustomSidebarOnAllPagesFieldSpecified
        End Get
        Set
            Me.maximumPermissionsCustomSidebarOnAllPagesFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsCustomSidebarOnAllPagesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 31 writes this element after CustomSidebarOnAllPages (30) and before
    ''' DelegatedPortalUserAdmin (32).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property MaximumPermissionsCustomizeApplication() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsCustomizeApplicationField
        End Get
        Set
            Me.maximumPermissionsCustomizeApplicationField = value
            Me.RaisePropertyChanged("MaximumPermissionsCustomizeApplication")
        End Set
    End Property
    
    ''' <summary>
    ''' With the flag True, a value of True writes true, False writes false, and Nothing writes a
    ''' nil element. With the flag False, none of these is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsCustomizeApplicationSpecified() As Boolean
        Get
            Return Me.maximumPermissionsCustomizeApplicationFieldSpecified
        End Get
        Set
            Me.maximumPermissionsCustomizeApplicationFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsCustomizeApplicationSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A value read in as 1 becomes True and goes back out as true, so the element's text can
    ''' change over a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property MaximumPermissionsDelegatedPortalUserAdmin() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsDelegatedPortalUserAdminField
        End Get
        Set
            Me.maximumPermissionsDelegatedPortalUserAdminField = value
            Me.RaisePropertyChanged("MaximumPermissionsDelegatedPortalUserAdmin")
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing the flag keeps the value, and setting it True later resends whatever
    ''' DelegatedPortalUserAdmin holds at that point.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsDelegatedPortalUserAdminSpecified() As Boolean
        Get
            Return Me.maximumPermissionsDelegatedPortalUserAdminFieldSpecified
        End Get
        Set
            Me.maximumPermissionsDelegatedPortalUserAdminFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsDelegatedPortalUserAdminSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 33 places this element between DelegatedPortalUserAdmin (32) and
    ''' DistributeFromPersWksp (34).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property MaximumPermissionsDeleteTopics() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsDeleteTopicsField
        End Get
        Set
            Me.maximumPermissionsDeleteTopicsField = value
            Me.RaisePropertyChanged("MaximumPermissionsDeleteTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' The name passed here carries the Specified suffix. Code that needs to know whether
    ''' MaximumPermissionsDeleteTopics will be sent must watch this name as well.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsDeleteTopicsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsDeleteTopicsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsDeleteTopicsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsDeleteTopicsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 34 writes this element after DeleteTopics (33) and before EditCaseComments (35). VB's
    ''' = compares in three-valued form here, so Nothing = Nothing gives Nothing, not True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property MaximumPermissionsDistributeFromPersWksp() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsDistributeFromPersWkspField
        End Get
        Set
            Me.maximumPermissionsDistributeFromPersWkspField = value
            Me.RaisePropertyChanged("MaximumPermissionsDistributeFromPersWksp")
        End Set
    End Property
    
    ''' <summary>
    ''' True here, with a value read from an earlier message, resends that same value; nothing
    ''' refreshes it from elsewhere.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsDistributeFromPersWkspSpecified() As Boolean
        Get
            Return Me.maximumPermissionsDistributeFromPersWkspFieldSpecified
        End Get
        Set
            Me.maximumPermissionsDistributeFromPersWkspFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsDistributeFromPersWkspSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Whitespace around the text is trimmed on reading, so an element holding a space before true
    ''' still becomes True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property MaximumPermissionsEditCaseComments() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEditCaseCommentsField
        End Get
        Set
            Me.maximumPermissionsEditCaseCommentsField = value
            Me.RaisePropertyChanged("MaximumPermissionsEditCaseComments")
        End Set
    End Property
    
    ''' <summary>
    ''' Left False on a new record, so a record built only to change other fields does not send this
    ''' permission.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEditCaseCommentsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEditCaseCommentsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEditCaseCommentsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEditCaseCommentsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 36 places this element after EditCaseComments (35) and before EditOppLineItemUnitPrice
    ''' (37).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property MaximumPermissionsEditEvent() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEditEventField
        End Get
        Set
            Me.maximumPermissionsEditEventField = value
            Me.RaisePropertyChanged("MaximumPermissionsEditEvent")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter passes the name even when the flag already held the same value, because no
    ''' comparison is made first.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEditEventSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEditEventFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEditEventFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEditEventSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Storing True here and then True again passes the name twice, so a listener that counts calls
    ''' sees two changes for one value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property MaximumPermissionsEditOppLineItemUnitPrice() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEditOppLineItemUnitPriceField
        End Get
        Set
            Me.maximumPermissionsEditOppLineItemUnitPriceField = value
            Me.RaisePropertyChanged("MaximumPermissionsEditOppLineItemUnitPrice")
        End Set
    End Property
    
    ''' <summary>
    ''' With the flag True and the value Nothing, the element carries the xsi:nil attribute and no
    ''' text.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEditOppLineItemUnitPriceSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEditOppLineItemUnitPriceFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEditOppLineItemUnitPriceFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEditOppLineItemUnitPriceSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 38 places this element between EditOppLineItemUnitPrice (37) and EditReadonlyFields
    ''' (39).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property MaximumPermissionsEditPublicDocuments() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEditPublicDocumentsField
        End Get
        Set
            Me.maximumPermissionsEditPublicDocumentsField = value
            Me.RaisePropertyChanged("MaximumPermissionsEditPublicDocuments")
        End Set
    End Property
    
    ''' <summary>
    ''' A field-by-field copy of a record needs this flag copied too; otherwise EditPublicDocuments
    ''' disappears from the copy's output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEditPublicDocumentsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEditPublicDocumentsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEditPublicDocumentsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEditPublicDocumentsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Lifted Xor gives Nothing when either side is Nothing. True Xor Nothing is Nothing, so
    ''' comparing two records' permissions with Xor yields Nothing whenever either one was never
    ''' set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property MaximumPermissionsEditReadonlyFields() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEditReadonlyFieldsField
        End Get
        Set
            Me.maximumPermissionsEditReadonlyFieldsField = value
            Me.RaisePropertyChanged("MaximumPermissionsEditReadonlyFields")
        End Set
    End Property
    
    ''' <summary>
    ''' True on a record read from a message that carried the element, which makes the flag a record
    ''' of what the sender included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEditReadonlyFieldsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEditReadonlyFieldsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEditReadonlyFieldsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEditReadonlyFieldsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 40 writes this element after EditReadonlyFields (39) and before EditTask (41).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property MaximumPermissionsEditReports() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEditReportsField
        End Get
        Set
            Me.maximumPermissionsEditReportsField = value
            Me.RaisePropertyChanged("MaximumPermissionsEditReports")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True is what makes a deliberate False for EditReports reach the receiver.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEditReportsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEditReportsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEditReportsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEditReportsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter accepts any Nullable(Of Boolean), including the result of lifted logic. Assigning
    ''' a And b, where a is Nothing and b is True, stores Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property MaximumPermissionsEditTask() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEditTaskField
        End Get
        Set
            Me.maximumPermissionsEditTaskField = value
            Me.RaisePropertyChanged("MaximumPermissionsEditTask")
        End Set
    End Property
    
    ''' <summary>
    ''' Reading a message that lacks this element leaves the flag False, so the record does not
    ''' resend EditTask unless code sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEditTaskSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEditTaskFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEditTaskFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEditTaskSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 42 places this element after EditTask (41) and before EmailAdministration (43).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property MaximumPermissionsEditTopics() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEditTopicsField
        End Get
        Set
            Me.maximumPermissionsEditTopicsField = value
            Me.RaisePropertyChanged("MaximumPermissionsEditTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' False here with a value present means the record holds a permission that will not be sent.
    ''' Code that inspects EditTopics should check this flag to know what goes out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEditTopicsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEditTopicsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEditTopicsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEditTopicsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nullable(Of Boolean) boxes to either Nothing or a Boolean, never to a Nullable, so this
    ''' value passed as Object is Nothing when unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property MaximumPermissionsEmailAdministration() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEmailAdministrationField
        End Get
        Set
            Me.maximumPermissionsEmailAdministrationField = value
            Me.RaisePropertyChanged("MaximumPermissionsEmailAdministration")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter has no guard, so a caller may mark the element present before assigning
    ''' EmailAdministration. The order of the two assignments does not change the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEmailAdministrationSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEmailAdministrationFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEmailAdministrationFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEmailAdministrationSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 44 places this element between EmailAdministration (43) and EnableNotifications (45).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property MaximumPermissionsEmailTemplateManagement() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEmailTemplateManagementField
        End Get
        Set
            Me.maximumPermissionsEmailTemplateManagementField = value
            Me.RaisePropertyChanged("MaximumPermissionsEmailTemplateManagement")
        End Set
    End Property
    
    ''' <summary>
    ''' This flag and EmailTemplateManagement each pass their own name. Sending a permission for the
    ''' first time can therefore produce two calls.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEmailTemplateManagementSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEmailTemplateManagementFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEmailTemplateManagementFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEmailTemplateManagementSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' GetValueOrDefault(True) returns True for a permission never set, which differs from the
    ''' False that GetValueOrDefault() gives, so the default has to be chosen on purpose.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property MaximumPermissionsEnableNotifications() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsEnableNotificationsField
        End Get
        Set
            Me.maximumPermissionsEnableNotificationsField = value
            Me.RaisePropertyChanged("MaximumPermissionsEnableNotifications")
        End Set
    End Property
    
    ''' <summary>
    ''' The flag is a plain Boolean with two states. The third output, nil, comes from pairing True
    ''' with a value of Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsEnableNotificationsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsEnableNotificationsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsEnableNotificationsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsEnableNotificationsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 46 writes this element after EnableNotifications (45) and before ForceTwoFactor (47).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property MaximumPermissionsFlowUFLRequired() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsFlowUFLRequiredField
        End Get
        Set
            Me.maximumPermissionsFlowUFLRequiredField = value
            Me.RaisePropertyChanged("MaximumPermissionsFlowUFLRequired")
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sets this True even for a nil element. After a read, True together with
    ''' Nothing means the sender sent nil for FlowUFLRequired.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsFlowUFLRequiredSpecified() As Boolean
        Get
            Return Me.maximumPermissionsFlowUFLRequiredFieldSpecified
        End Get
        Set
            Me.maximumPermissionsFlowUFLRequiredFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsFlowUFLRequiredSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 47 places this element between FlowUFLRequired (46) and IdentityConnect (48).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property MaximumPermissionsForceTwoFactor() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsForceTwoFactorField
        End Get
        Set
            Me.maximumPermissionsForceTwoFactorField = value
            Me.RaisePropertyChanged("MaximumPermissionsForceTwoFactor")
        End Set
    End Property
    
    ''' <summary>
    ''' Left False, the receiver gets no ForceTwoFactor element. Whatever it does with a missing
    ''' element then applies, not a False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsForceTwoFactorSpecified() As Boolean
        Get
            Return Me.maximumPermissionsForceTwoFactorFieldSpecified
        End Get
        Set
            Me.maximumPermissionsForceTwoFactorFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsForceTwoFactorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Stores exactly the three values VB allows for a nullable Boolean. There is no fourth,
    ''' unknown state here; the absent case lives only in the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property MaximumPermissionsIdentityConnect() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsIdentityConnectField
        End Get
        Set
            Me.maximumPermissionsIdentityConnectField = value
            Me.RaisePropertyChanged("MaximumPermissionsIdentityConnect")
        End Set
    End Property
    
    ''' <summary>
    ''' A record whose flag is True, but whose value was never set, sends a nil IdentityConnect
    ''' element. The nil comes from the flag, not from any value set by code.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsIdentityConnectSpecified() As Boolean
        Get
            Return Me.maximumPermissionsIdentityConnectFieldSpecified
        End Get
        Set
            Me.maximumPermissionsIdentityConnectFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsIdentityConnectSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 49 writes this element after IdentityConnect (48) and before ImportLeads (50).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property MaximumPermissionsIdentityEnabled() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsIdentityEnabledField
        End Get
        Set
            Me.maximumPermissionsIdentityEnabledField = value
            Me.RaisePropertyChanged("MaximumPermissionsIdentityEnabled")
        End Set
    End Property
    
    ''' <summary>
    ''' The 91 permission flags are independent. Setting this True does not mark IdentityConnect or
    ''' ImportLeads as present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsIdentityEnabledSpecified() As Boolean
        Get
            Return Me.maximumPermissionsIdentityEnabledFieldSpecified
        End Get
        Set
            Me.maximumPermissionsIdentityEnabledFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsIdentityEnabledSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' If record.MaximumPermissionsImportLeads = True Then runs its branch only for True. False
    ''' skips it, and Nothing skips it too because = then gives Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property MaximumPermissionsImportLeads() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsImportLeadsField
        End Get
        Set
            Me.maximumPermissionsImportLeadsField = value
            Me.RaisePropertyChanged("MaximumPermissionsImportLeads")
        End Set
    End Property
    
    ''' <summary>
    ''' To resend a read record without ImportLeads, set this False; the value stays readable in
    ''' memory.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsImportLeadsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsImportLeadsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsImportLeadsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsImportLeadsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 51 places this element after ImportLeads (50) and before InstallPackaging (52).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property MaximumPermissionsInboundMigrationToolsUser() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsInboundMigrationToolsUserField
        End Get
        Set
            Me.maximumPermissionsInboundMigrationToolsUserField = value
            Me.RaisePropertyChanged("MaximumPermissionsInboundMigrationToolsUser")
        End Set
    End Property
    
    ''' <summary>
    ''' False on a new record. After a read it is True only if the message contained this element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsInboundMigrationToolsUserSpecified() As Boolean
        Get
            Return Me.maximumPermissionsInboundMigrationToolsUserFieldSpecified
        End Get
        Set
            Me.maximumPermissionsInboundMigrationToolsUserFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsInboundMigrationToolsUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Text such as True with a capital T is rejected on reading, because the reader accepts only
    ''' true, false, 1 and 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property MaximumPermissionsInstallPackaging() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsInstallPackagingField
        End Get
        Set
            Me.maximumPermissionsInstallPackagingField = value
            Me.RaisePropertyChanged("MaximumPermissionsInstallPackaging")
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this flag before sending keeps InstallPackaging out, even if the record was read
    ''' with it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsInstallPackagingSpecified() As Boolean
        Get
            Return Me.maximumPermissionsInstallPackagingFieldSpecified
        End Get
        Set
            Me.maximumPermissionsInstallPackagingFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsInstallPackagingSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 53 writes this element after InstallPackaging (52) and before ManageAuthProviders
    ''' (54).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
    Public Property MaximumPermissionsManageAnalyticSnapshots() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageAnalyticSnapshotsField
        End Get
        Set
            Me.maximumPermissionsManageAnalyticSnapshotsField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageAnalyticSnapshots")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning True here when the flag is already True changes nothing in the output, but it
    ''' still passes the name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageAnalyticSnapshotsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageAnalyticSnapshotsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageAnalyticSnapshotsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageAnalyticSnapshotsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Reading through the getter never changes the flag or the value, so inspecting
    ''' ManageAuthProviders has no side effects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
    Public Property MaximumPermissionsManageAuthProviders() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageAuthProvidersField
        End Get
        Set
            Me.maximumPermissionsManageAuthProvidersField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageAuthProviders")
        End Set
    End Property
    
    ''' <summary>
    ''' Neither this setter nor the value's setter checks the other, so all four combinations of
    ''' flag and HasValue can occur.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageAuthProvidersSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageAuthProvidersFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageAuthProvidersFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageAuthProvidersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 55 places this element between ManageAuthProviders (54) and ManageCallCenters (56).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
    Public Property MaximumPermissionsManageBusinessHourHolidays() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageBusinessHourHolidaysField
        End Get
        Set
            Me.maximumPermissionsManageBusinessHourHolidaysField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageBusinessHourHolidays")
        End Set
    End Property
    
    ''' <summary>
    ''' A nil element read from a message sets this True and leaves the value Nothing, so the record
    ''' resends nil until either one is changed.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageBusinessHourHolidaysSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageBusinessHourHolidaysFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageBusinessHourHolidaysFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageBusinessHourHolidaysSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain Boolean assigned here widens to Nullable(Of Boolean) automatically, so True and
    ''' False from ordinary code are stored with HasValue True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
    Public Property MaximumPermissionsManageCallCenters() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageCallCentersField
        End Get
        Set
            Me.maximumPermissionsManageCallCentersField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageCallCenters")
        End Set
    End Property
    
    ''' <summary>
    ''' For the element to carry the assigned value, this flag must be True at the moment of
    ''' serialization. Setting it afterwards affects only later messages.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageCallCentersSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageCallCentersFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageCallCentersFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageCallCentersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 57 writes this element after ManageCallCenters (56) and before ManageCategories (58).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
    Public Property MaximumPermissionsManageCases() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageCasesField
        End Get
        Set
            Me.maximumPermissionsManageCasesField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageCases")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds whatever was last assigned or read; these accessors never reset it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageCasesSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageCasesFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageCasesFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageCasesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' HasValue False here looks the same in memory for a permission never set and for a nil one
    ''' read from a message.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
    Public Property MaximumPermissionsManageCategories() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageCategoriesField
        End Get
        Set
            Me.maximumPermissionsManageCategoriesField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageCategories")
        End Set
    End Property
    
    ''' <summary>
    ''' ManageDataCategories at Order 66 has its own flag, so whether one of the two is sent says
    ''' nothing about the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageCategoriesSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageCategoriesFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageCategoriesFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageCategoriesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 59 places this element between ManageCategories (58) and ManageContentPermissions
    ''' (60).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
    Public Property MaximumPermissionsManageChatterMessages() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageChatterMessagesField
        End Get
        Set
            Me.maximumPermissionsManageChatterMessagesField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageChatterMessages")
        End Set
    End Property
    
    ''' <summary>
    ''' Set True on a record built from scratch, this sends nil until ManageChatterMessages gets a
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageChatterMessagesSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageChatterMessagesFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageChatterMessagesFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageChatterMessagesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Writing the record does not clear or change ManageContentPermissions or its flag; stored
    ''' values survive serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
    Public Property MaximumPermissionsManageContentPermissions() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageContentPermissionsField
        End Get
        Set
            Me.maximumPermissionsManageContentPermissionsField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageContentPermissions")
        End Set
    End Property
    
    ''' <summary>
    ''' False means ManageContentPermissions never came from the message, so check this flag before
    ''' treating the value as received.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageContentPermissionsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageContentPermissionsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageContentPermissionsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageContentPermissionsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 61 writes this element after ManageContentPermissions (60) and before
    ''' ManageContentTypes (62).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
    Public Property MaximumPermissionsManageContentProperties() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageContentPropertiesField
        End Get
        Set
            Me.maximumPermissionsManageContentPropertiesField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageContentProperties")
        End Set
    End Property
    
    ''' <summary>
    ''' A listener for this name can tell when ManageContentProperties starts or stops being sent,
    ''' which the value's own name does not show.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageContentPropertiesSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageContentPropertiesFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageContentPropertiesFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageContentPropertiesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Comparing two records' values with Nullable.Equals treats Nothing and Nothing as equal, and
    ''' treats Nothing and False as different.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=62)>  _
    Public Property MaximumPermissionsManageContentTypes() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageContentTypesField
        End Get
        Set
            Me.maximumPermissionsManageContentTypesField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageContentTypes")
        End Set
    End Property
    
    ''' <summary>
    ''' True with a value of False writes false. False with a value of True writes nothing, so the
    ''' permission's True is then not stated.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageContentTypesSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageContentTypesFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageContentTypesFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageContentTypesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 63 places this element between ManageContentTypes (62) and ManageCustomReportTypes
    ''' (64).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
    Public Property MaximumPermissionsManageCssUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageCssUsersField
        End Get
        Set
            Me.maximumPermissionsManageCssUsersField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageCssUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Reading sets the flag through this setter, so RaisePropertyChanged runs with this name
    ''' during deserialization as well as during edits.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageCssUsersSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageCssUsersFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageCssUsersFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageCssUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' With this property at Nothing, Nothing Or False is Nothing and Nothing And False is False,
    ''' following VB's lifted operators.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
    Public Property MaximumPermissionsManageCustomReportTypes() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageCustomReportTypesField
        End Get
        Set
            Me.maximumPermissionsManageCustomReportTypesField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageCustomReportTypes")
        End Set
    End Property
    
    ''' <summary>
    ''' Starts False. A record that only reads and resends messages carries forward exactly the
    ''' presence it received.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageCustomReportTypesSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageCustomReportTypesFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageCustomReportTypesFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageCustomReportTypesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 65 writes this element after ManageCustomReportTypes (64) and before
    ''' ManageDataCategories (66).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
    Public Property MaximumPermissionsManageDashboards() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageDashboardsField
        End Get
        Set
            Me.maximumPermissionsManageDashboardsField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageDashboards")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores True or False with no check and then passes the name; no value of the flag
    ''' is refused.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageDashboardsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageDashboardsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageDashboardsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageDashboardsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Distinct from ManageCategories at Order 58 and ViewDataCategories at Order 98, each with its
    ''' own value and flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
    Public Property MaximumPermissionsManageDataCategories() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageDataCategoriesField
        End Get
        Set
            Me.maximumPermissionsManageDataCategoriesField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageDataCategories")
        End Set
    End Property
    
    ''' <summary>
    ''' After a read that found no ManageDataCategories element, this stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageDataCategoriesSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageDataCategoriesFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageDataCategoriesFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageDataCategoriesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 67 places this element between ManageDataCategories (66) and ManageEmailClientConfig
    ''' (68).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
    Public Property MaximumPermissionsManageDataIntegrations() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageDataIntegrationsField
        End Get
        Set
            Me.maximumPermissionsManageDataIntegrationsField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageDataIntegrations")
        End Set
    End Property
    
    ''' <summary>
    ''' To have the receiver see an explicit nil for ManageDataIntegrations, set this True and leave
    ''' the value Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageDataIntegrationsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageDataIntegrationsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageDataIntegrationsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageDataIntegrationsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' ToString gives True, False, or an empty string for Nothing. This differs from the lowercase
    ''' true and false written to XML, so message text should not be compared against it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
    Public Property MaximumPermissionsManageEmailClientConfig() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageEmailClientConfigField
        End Get
        Set
            Me.maximumPermissionsManageEmailClientConfigField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageEmailClientConfig")
        End Set
    End Property
    
    ''' <summary>
    ''' Changing this flag does not touch ManageEmailClientConfig. The two are considered together
    ''' only when the serializer writes or reads them.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageEmailClientConfigSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageEmailClientConfigFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageEmailClientConfigFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageEmailClientConfigSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 69 writes this element after ManageEmailClientConfig (68) and before ManageLeads (70).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
    Public Property MaximumPermissionsManageInteraction() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageInteractionField
        End Get
        Set
            Me.maximumPermissionsManageInteractionField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageInteraction")
        End Set
    End Property
    
    ''' <summary>
    ''' With this False, whatever ManageInteraction holds stays hidden from the receiver but visible
    ''' to code reading the record.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageInteractionSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageInteractionFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageInteractionFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageInteractionSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' If Not record.MaximumPermissionsManageLeads Then runs only for False. For Nothing the
    ''' condition is Nothing, and the branch is skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
    Public Property MaximumPermissionsManageLeads() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageLeadsField
        End Get
        Set
            Me.maximumPermissionsManageLeadsField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageLeads")
        End Set
    End Property
    
    ''' <summary>
    ''' The flag stays True when ManageLeads is assigned a new value, so a changed permission on a
    ''' read record is resent with its new value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageLeadsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageLeadsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageLeadsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageLeadsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 71 places this element between ManageLeads (70) and ManageNetworks (72).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
    Public Property MaximumPermissionsManageMobile() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageMobileField
        End Get
        Set
            Me.maximumPermissionsManageMobileField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageMobile")
        End Set
    End Property
    
    ''' <summary>
    ''' The Date and Integer flags in this class work the same way as this one; only the value type
    ''' differs.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageMobileSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageMobileFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageMobileFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageMobileSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Storing back a value read earlier, unchanged, still passes the name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
    Public Property MaximumPermissionsManageNetworks() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageNetworksField
        End Get
        Set
            Me.maximumPermissionsManageNetworksField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageNetworks")
        End Set
    End Property
    
    ''' <summary>
    ''' To reuse a record, clear this flag as well as the value, or a nil ManageNetworks element is
    ''' sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageNetworksSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageNetworksFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageNetworksFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageNetworksSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 73 writes this element after ManageNetworks (72) and before ManageSolutions (74).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=73)>  _
    Public Property MaximumPermissionsManageRemoteAccess() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageRemoteAccessField
        End Get
        Set
            Me.maximumPermissionsManageRemoteAccessField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageRemoteAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' When True, the value is written as it stands at serialization time, not as it stood when the
    ''' flag was set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageRemoteAccessSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageRemoteAccessFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageRemoteAccessFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageRemoteAccessSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 74 places this element between ManageRemoteAccess (73) and ManageUsers (75), and
    ''' nothing links it to SolutionImport at Order 90.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=74)>  _
    Public Property MaximumPermissionsManageSolutions() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageSolutionsField
        End Get
        Set
            Me.maximumPermissionsManageSolutionsField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageSolutions")
        End Set
    End Property
    
    ''' <summary>
    ''' False after a read that found no element. ManageSolutions then counts as not supplied rather
    ''' than as False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageSolutionsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageSolutionsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageSolutionsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageSolutionsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 75 places this element between ManageSolutions (74) and MassInlineEdit (76).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=75)>  _
    Public Property MaximumPermissionsManageUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsManageUsersField
        End Get
        Set
            Me.maximumPermissionsManageUsersField = value
            Me.RaisePropertyChanged("MaximumPermissionsManageUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting value then flag, or flag then value, gives the same output; only the sequence of
    ''' names passed differs.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsManageUsersSpecified() As Boolean
        Get
            Return Me.maximumPermissionsManageUsersFieldSpecified
        End Get
        Set
            Me.maximumPermissionsManageUsersFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsManageUsersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A new record holds Nothing here, and GetValueOrDefault() turns that into False, so that call
    ''' cannot tell unset from False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=76)>  _
    Public Property MaximumPermissionsMassInlineEdit() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsMassInlineEditField
        End Get
        Set
            Me.maximumPermissionsMassInlineEditField = value
            Me.RaisePropertyChanged("MaximumPermissionsMassInlineEdit")
        End Set
    End Property
    
    ''' <summary>
    ''' When many records are serialized, each record's own flag decides, so one record may send
    ''' MassInlineEdit while the next does not.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsMassInlineEditSpecified() As Boolean
        Get
            Return Me.maximumPermissionsMassInlineEditFieldSpecified
        End Get
        Set
            Me.maximumPermissionsMassInlineEditFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsMassInlineEditSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 77 writes this element after MassInlineEdit (76) and before ModifyAllData (78).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=77)>  _
    Public Property MaximumPermissionsModerateChatter() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsModerateChatterField
        End Get
        Set
            Me.maximumPermissionsModerateChatterField = value
            Me.RaisePropertyChanged("MaximumPermissionsModerateChatter")
        End Set
    End Property
    
    ''' <summary>
    ''' Once set True, this makes ModerateChatter appear at Order 77 in every later message from
    ''' this record until it is cleared.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsModerateChatterSpecified() As Boolean
        Get
            Return Me.maximumPermissionsModerateChatterFieldSpecified
        End Get
        Set
            Me.maximumPermissionsModerateChatterFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsModerateChatterSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and sent in the same way as the other 90 permissions, with no special handling or
    ''' check in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=78)>  _
    Public Property MaximumPermissionsModifyAllData() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsModifyAllDataField
        End Get
        Set
            Me.maximumPermissionsModifyAllDataField = value
            Me.RaisePropertyChanged("MaximumPermissionsModifyAllData")
        End Set
    End Property
    
    ''' <summary>
    ''' With this False, a True in ModifyAllData stays local to the record and the receiver is not
    ''' told of it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsModifyAllDataSpecified() As Boolean
        Get
            Return Me.maximumPermissionsModifyAllDataFieldSpecified
        End Get
        Set
            Me.maximumPermissionsModifyAllDataFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsModifyAllDataSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 79 places this element between ModifyAllData (78) and OutboundMigrationToolsUser (80).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=79)>  _
    Public Property MaximumPermissionsNewReportBuilder() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsNewReportBuilderField
        End Get
        Set
            Me.maximumPermissionsNewReportBuilderField = value
            Me.RaisePropertyChanged("MaximumPermissionsNewReportBuilder")
        End Set
    End Property
    
    ''' <summary>
    ''' When filling values from another source, set this True for each permission to be sent and
    ''' leave the rest False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsNewReportBuilderSpecified() As Boolean
        Get
            Return Me.maximumPermissionsNewReportBuilderFieldSpecified
        End Get
        Set
            Me.maximumPermissionsNewReportBuilderFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsNewReportBuilderSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Separate from InboundMigrationToolsUser at Order 51. Setting one leaves the other's value
    ''' and flag as they were.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=80)>  _
    Public Property MaximumPermissionsOutboundMigrationToolsUser() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsOutboundMigrationToolsUserField
        End Get
        Set
            Me.maximumPermissionsOutboundMigrationToolsUserField = value
            Me.RaisePropertyChanged("MaximumPermissionsOutboundMigrationToolsUser")
        End Set
    End Property
    
    ''' <summary>
    ''' False keeps OutboundMigrationToolsUser out of the message whatever the value holds, True and
    ''' False alike.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsOutboundMigrationToolsUserSpecified() As Boolean
        Get
            Return Me.maximumPermissionsOutboundMigrationToolsUserFieldSpecified
        End Get
        Set
            Me.maximumPermissionsOutboundMigrationToolsUserFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsOutboundMigrationToolsUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 81 writes this element after OutboundMigrationToolsUser (80) and before
    ''' PortalSuperUser (82).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=81)>  _
    Public Property MaximumPermissionsPasswordNeverExpires() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsPasswordNeverExpiresField
        End Get
        Set
            Me.maximumPermissionsPasswordNeverExpiresField = value
            Me.RaisePropertyChanged("MaximumPermissionsPasswordNeverExpires")
        End Set
    End Property
    
    ''' <summary>
    ''' A record read with this element nil and then resent sends nil again, because the flag stays
    ''' True and the value stays Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsPasswordNeverExpiresSpecified() As Boolean
        Get
            Return Me.maximumPermissionsPasswordNeverExpiresFieldSpecified
        End Get
        Set
            Me.maximumPermissionsPasswordNeverExpiresFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsPasswordNeverExpiresSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Read as 0 from a message, this becomes False with its flag True, and it is written back as
    ''' false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=82)>  _
    Public Property MaximumPermissionsPortalSuperUser() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsPortalSuperUserField
        End Get
        Set
            Me.maximumPermissionsPortalSuperUserField = value
            Me.RaisePropertyChanged("MaximumPermissionsPortalSuperUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing the flag stops PortalSuperUser being sent but leaves the last value read for code
    ''' to inspect.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsPortalSuperUserSpecified() As Boolean
        Get
            Return Me.maximumPermissionsPortalSuperUserFieldSpecified
        End Get
        Set
            Me.maximumPermissionsPortalSuperUserFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsPortalSuperUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 83 places this element between PortalSuperUser (82) and ResetPasswords (84).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=83)>  _
    Public Property MaximumPermissionsPublishPackaging() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsPublishPackagingField
        End Get
        Set
            Me.maximumPermissionsPublishPackagingField = value
            Me.RaisePropertyChanged("MaximumPermissionsPublishPackaging")
        End Set
    End Property
    
    ''' <summary>
    ''' Separate from the CreatePackaging flag at Order 26 and the InstallPackaging flag at Order
    ''' 52; each of the three permissions is sent on its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsPublishPackagingSpecified() As Boolean
        Get
            Return Me.maximumPermissionsPublishPackagingFieldSpecified
        End Get
        Set
            Me.maximumPermissionsPublishPackagingFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsPublishPackagingSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 84 writes this element after PublishPackaging (83) and before RunFlow (85). Assigning
    ''' Nothing withdraws the value, but with the flag still True it sends nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=84)>  _
    Public Property MaximumPermissionsResetPasswords() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsResetPasswordsField
        End Get
        Set
            Me.maximumPermissionsResetPasswordsField = value
            Me.RaisePropertyChanged("MaximumPermissionsResetPasswords")
        End Set
    End Property
    
    ''' <summary>
    ''' Set True with nothing else changed, the message gains a ResetPasswords element at Order 84
    ''' holding nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsResetPasswordsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsResetPasswordsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsResetPasswordsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsResetPasswordsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 85 places this element between ResetPasswords (84) and RunReports (86).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=85)>  _
    Public Property MaximumPermissionsRunFlow() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsRunFlowField
        End Get
        Set
            Me.maximumPermissionsRunFlowField = value
            Me.RaisePropertyChanged("MaximumPermissionsRunFlow")
        End Set
    End Property
    
    ''' <summary>
    ''' Toggling this flag includes or leaves out RunFlow without losing its value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsRunFlowSpecified() As Boolean
        Get
            Return Me.maximumPermissionsRunFlowFieldSpecified
        End Get
        Set
            Me.maximumPermissionsRunFlowFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsRunFlowSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Lifted Or gives True when either side is True. RunReports Or ScheduleReports is True if
    ''' either holds True, even if the other is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=86)>  _
    Public Property MaximumPermissionsRunReports() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsRunReportsField
        End Get
        Set
            Me.maximumPermissionsRunReportsField = value
            Me.RaisePropertyChanged("MaximumPermissionsRunReports")
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, True here with a value of True means the message stated the permission as true
    ''' or 1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsRunReportsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsRunReportsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsRunReportsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsRunReportsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 87 writes this element after RunReports (86) and before ScheduleReports (88).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=87)>  _
    Public Property MaximumPermissionsScheduleJob() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsScheduleJobField
        End Get
        Set
            Me.maximumPermissionsScheduleJobField = value
            Me.RaisePropertyChanged("MaximumPermissionsScheduleJob")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False, so a new record does not write ScheduleJob, not even as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsScheduleJobSpecified() As Boolean
        Get
            Return Me.maximumPermissionsScheduleJobFieldSpecified
        End Get
        Set
            Me.maximumPermissionsScheduleJobFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsScheduleJobSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 88 places this element between ScheduleJob (87) and SendSitRequests (89).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=88)>  _
    Public Property MaximumPermissionsScheduleReports() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsScheduleReportsField
        End Get
        Set
            Me.maximumPermissionsScheduleReportsField = value
            Me.RaisePropertyChanged("MaximumPermissionsScheduleReports")
        End Set
    End Property
    
    ''' <summary>
    ''' Changing this flag after a record was serialized does not affect the message already
    ''' written; it applies from the next serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsScheduleReportsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsScheduleReportsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsScheduleReportsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsScheduleReportsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 89 writes this element after ScheduleReports (88) and before SolutionImport (90).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=89)>  _
    Public Property MaximumPermissionsSendSitRequests() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsSendSitRequestsField
        End Get
        Set
            Me.maximumPermissionsSendSitRequestsField = value
            Me.RaisePropertyChanged("MaximumPermissionsSendSitRequests")
        End Set
    End Property
    
    ''' <summary>
    ''' With the value True and this flag False, code reading the record sees True, while the sent
    ''' message says nothing about SendSitRequests.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsSendSitRequestsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsSendSitRequestsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsSendSitRequestsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsSendSitRequestsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 90 places this element between SendSitRequests (89) and TransferAnyCase (91).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=90)>  _
    Public Property MaximumPermissionsSolutionImport() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsSolutionImportField
        End Get
        Set
            Me.maximumPermissionsSolutionImportField = value
            Me.RaisePropertyChanged("MaximumPermissionsSolutionImport")
        End Set
    End Property
    
    ''' <summary>
    ''' A record read from a message that included SolutionImport differs from a freshly built one
    ''' in this flag, even when both values are Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsSolutionImportSpecified() As Boolean
        Get
            Return Me.maximumPermissionsSolutionImportFieldSpecified
        End Get
        Set
            Me.maximumPermissionsSolutionImportFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsSolutionImportSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 91 writes this element after SolutionImport (90). It is the first of the TransferAny
    ''' elements at 91, 92 and 93.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=91)>  _
    Public Property MaximumPermissionsTransferAnyCase() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsTransferAnyCaseField
        End Get
        Set
            Me.maximumPermissionsTransferAnyCaseField = value
            Me.RaisePropertyChanged("MaximumPermissionsTransferAnyCase")
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this leaves TransferAnyCase in memory, and setting it again restores the element
    ''' with the current value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsTransferAnyCaseSpecified() As Boolean
        Get
            Return Me.maximumPermissionsTransferAnyCaseFieldSpecified
        End Get
        Set
            Me.maximumPermissionsTransferAnyCaseFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsTransferAnyCaseSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' No link to TransferAnyCase or TransferAnyLead; each of the three is set, flagged and sent on
    ''' its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=92)>  _
    Public Property MaximumPermissionsTransferAnyEntity() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsTransferAnyEntityField
        End Get
        Set
            Me.maximumPermissionsTransferAnyEntityField = value
            Me.RaisePropertyChanged("MaximumPermissionsTransferAnyEntity")
        End Set
    End Property
    
    ''' <summary>
    ''' True with TransferAnyEntity at Nothing writes nil at Order 92.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsTransferAnyEntitySpecified() As Boolean
        Get
            Return Me.maximumPermissionsTransferAnyEntityFieldSpecified
        End Get
        Set
            Me.maximumPermissionsTransferAnyEntityFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsTransferAnyEntitySpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 93 is the last of the TransferAny group, just before TwoFactorApi (94).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=93)>  _
    Public Property MaximumPermissionsTransferAnyLead() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsTransferAnyLeadField
        End Get
        Set
            Me.maximumPermissionsTransferAnyLeadField = value
            Me.RaisePropertyChanged("MaximumPermissionsTransferAnyLead")
        End Set
    End Property
    
    ''' <summary>
    ''' A read message without this element leaves this False, so the resent record omits
    ''' TransferAnyLead too.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsTransferAnyLeadSpecified() As Boolean
        Get
            Return Me.maximumPermissionsTransferAnyLeadFieldSpecified
        End Get
        Set
            Me.maximumPermissionsTransferAnyLeadFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsTransferAnyLeadSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of ForceTwoFactor at Order 47; the two names share a word, but the class links
    ''' nothing between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=94)>  _
    Public Property MaximumPermissionsTwoFactorApi() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsTwoFactorApiField
        End Get
        Set
            Me.maximumPermissionsTwoFactorApiField = value
            Me.RaisePropertyChanged("MaximumPermissionsTwoFactorApi")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True and then False within one edit passes the name twice and leaves the
    ''' element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsTwoFactorApiSpecified() As Boolean
        Get
            Return Me.maximumPermissionsTwoFactorApiFieldSpecified
        End Get
        Set
            Me.maximumPermissionsTwoFactorApiFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsTwoFactorApiSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 95 writes this element after TwoFactorApi (94) and before ViewAllData (96).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=95)>  _
    Public Property MaximumPermissionsUseTeamReassignWizards() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsUseTeamReassignWizardsField
        End Get
        Set
            Me.maximumPermissionsUseTeamReassignWizardsField = value
            Me.RaisePropertyChanged("MaximumPermissionsUseTeamReassignWizards")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False, so UseTeamReassignWizards joins the output only once a caller or a read
    ''' sets this.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsUseTeamReassignWizardsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsUseTeamReassignWizardsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsUseTeamReassignWizardsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsUseTeamReassignWizardsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Under lifted And, ViewAllData And ModifyAllData is True only when both hold True, False if
    ''' either holds False, and Nothing otherwise.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=96)>  _
    Public Property MaximumPermissionsViewAllData() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsViewAllDataField
        End Get
        Set
            Me.maximumPermissionsViewAllDataField = value
            Me.RaisePropertyChanged("MaximumPermissionsViewAllData")
        End Set
    End Property
    
    ''' <summary>
    ''' Left False, the ViewAllData value stays in memory only. True sends it, or sends nil when it
    ''' is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsViewAllDataSpecified() As Boolean
        Get
            Return Me.maximumPermissionsViewAllDataFieldSpecified
        End Get
        Set
            Me.maximumPermissionsViewAllDataFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsViewAllDataSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 97 places this element between ViewAllData (96) and ViewDataCategories (98).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=97)>  _
    Public Property MaximumPermissionsViewContent() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsViewContentField
        End Get
        Set
            Me.maximumPermissionsViewContentField = value
            Me.RaisePropertyChanged("MaximumPermissionsViewContent")
        End Set
    End Property
    
    ''' <summary>
    ''' True after a read means the message held a ViewContent element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsViewContentSpecified() As Boolean
        Get
            Return Me.maximumPermissionsViewContentFieldSpecified
        End Get
        Set
            Me.maximumPermissionsViewContentFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsViewContentSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 98 writes this element after ViewContent (97) and before ViewHelpLink (99).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=98)>  _
    Public Property MaximumPermissionsViewDataCategories() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsViewDataCategoriesField
        End Get
        Set
            Me.maximumPermissionsViewDataCategoriesField = value
            Me.RaisePropertyChanged("MaximumPermissionsViewDataCategories")
        End Set
    End Property
    
    ''' <summary>
    ''' Set True on a new record with no value, this sends nil for ViewDataCategories and nothing
    ''' for the neighbouring ViewContent or ViewHelpLink.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsViewDataCategoriesSpecified() As Boolean
        Get
            Return Me.maximumPermissionsViewDataCategoriesFieldSpecified
        End Get
        Set
            Me.maximumPermissionsViewDataCategoriesFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsViewDataCategoriesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 99 places this element between ViewDataCategories (98) and ViewMyTeamsDashboards
    ''' (100).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=99)>  _
    Public Property MaximumPermissionsViewHelpLink() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsViewHelpLinkField
        End Get
        Set
            Me.maximumPermissionsViewHelpLinkField = value
            Me.RaisePropertyChanged("MaximumPermissionsViewHelpLink")
        End Set
    End Property
    
    ''' <summary>
    ''' Whether ViewHelpLink reaches the receiver depends only on this flag at serialization time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsViewHelpLinkSpecified() As Boolean
        Get
            Return Me.maximumPermissionsViewHelpLinkFieldSpecified
        End Get
        Set
            Me.maximumPermissionsViewHelpLinkFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsViewHelpLinkSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 100 writes this element after ViewHelpLink (99) and just before ViewSetup at 101.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=100)>  _
    Public Property MaximumPermissionsViewMyTeamsDashboards() As System.Nullable(Of Boolean)
        Get
            Return Me.maximumPermissionsViewMyTeamsDashboardsField
        End Get
        Set
            Me.maximumPermissionsViewMyTeamsDashboardsField = value
            Me.RaisePropertyChanged("MaximumPermissionsViewMyTeamsDashboards")
        End Set
    End Property
    
    ''' <summary>
    ''' Only the Specified name is passed here, so code listening for ViewMyTeamsDashboards does not
    ''' hear when the permission is dropped from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsViewMyTeamsDashboardsSpecified() As Boolean
        Get
            Return Me.maximumPermissionsViewMyTeamsDashboardsFieldSpecified
        End Get
        Set
            Me.maximumPermissionsViewMyTeamsDashboardsFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsViewMyTeamsDashboardsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' ViewSetup holds Order 101, the last of the MaximumPermissions block; the elements after
    ''' it continue at 102. A permission element added inside the block needs an Order at its
    ''' place in the schema sequence, with the Orders after it moved up by one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=101)>  _
    Public Property MaximumPermissionsViewSetup() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable(Of Boolean), so ViewSetup reads as Nothing on a new
            ' record.
            Return Me.maximumPermissionsViewSetupField
        End Get
        Set
            Me.maximumPermissionsViewSetupField = value
            Me.RaisePropertyChanged("MaximumPermissionsViewSetup")
        End Set
    End Property
    
    ''' <summary>
    ''' False on a new record, so ViewSetup joins the output at Order 101 only once this is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumPermissionsViewSetupSpecified() As Boolean
        Get
            Return Me.maximumPermissionsViewSetupFieldSpecified
        End Get
        Set
            Me.maximumPermissionsViewSetupFieldSpecified = value
            Me.RaisePropertyChanged("MaximumPermissionsViewSetupSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The assignments arrive as one nested QueryResult element rather than a list. With no
    ''' Specified flag, it is written every time, as nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=102)>  _
    Public Property PermissionSetLicenseAssignments() As QueryResult
        Get
            ' Returns the stored QueryResult without fetching anything, and a new record yields
            ' Nothing.
            Return Me.permissionSetLicenseAssignmentsField
        End Get
        Set
            ' Replaces the whole QueryResult; nothing here merges new assignments with those
            ' already held.
            Me.permissionSetLicenseAssignmentsField = value
            Me.RaisePropertyChanged("PermissionSetLicenseAssignments")
        End Set
    End Property
    
    ''' <summary>
    ''' The key is stored and sent exactly as given, with no format check here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=103)>  _
    Public Property PermissionSetLicenseKey() As String
        Get
            ' Order 103 places the key after PermissionSetLicenseAssignments (102) and before
            ' Status (104).
            Return Me.permissionSetLicenseKeyField
        End Get
        Set
            Me.permissionSetLicenseKeyField = value
            Me.RaisePropertyChanged("PermissionSetLicenseKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Status is free text, and no set of allowed values is enforced by this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=104)>  _
    Public Property Status() As String
        Get
            ' Order 104 writes Status after PermissionSetLicenseKey (103) and before
            ' SystemModstamp (105).
            Return Me.statusField
        End Get
        Set
            ' Stored with no trimming or case folding, so status text compared later must match
            ' exactly.
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp follows the same xs:dateTime and Kind rule as CreatedDate. It is written
    ''' only while SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=105)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Returns Nothing on a new record. The flag below, not this value, decides whether an
            ' element is written.
            Return Me.systemModstampField
        End Get
        Set
            ' Setting a timestamp here does not set SystemModstampSpecified, so the timestamp is
            ' not sent until the flag is also True.
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, True here shows the message carried SystemModstamp, even as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here keeps UsedLicenses at or below TotalLicenses, or keeps either one
    ''' non-negative. A record holding 12 used against 10 total is stored and sent as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=106)>  _
    Public Property TotalLicenses() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing or the stored count; no default of 0 is supplied for a record that
            ' was never given one.
            Return Me.totalLicensesField
        End Get
        Set
            ' Any Integer is stored as given. A count in a message that falls outside the Integer
            ' range makes the read throw instead.
            Me.totalLicensesField = value
            Me.RaisePropertyChanged("TotalLicenses")
        End Set
    End Property
    
    ''' <summary>
    ''' Set True with TotalLicenses at 10, the message carries the text 10 at Order 106. Set False,
    ''' it carries no TotalLicenses element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalLicensesSpecified() As Boolean
        Get
            Return Me.totalLicensesFieldSpecified
        End Get
        Set
            Me.totalLicensesFieldSpecified = value
            Me.RaisePropertyChanged("TotalLicensesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 107 is the last element; a new element after it takes 108. Arithmetic on these
    ''' Nullable Integers uses VB's lifted operators. TotalLicenses - UsedLicenses is 3 for 10
    ''' and 7, but Nothing if either side is Nothing, so 10 - Nothing gives Nothing rather than
    ''' 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=107)>  _
    Public Property UsedLicenses() As System.Nullable(Of Integer)
        Get
            ' Returns the stored count only; UsedLicenses is not computed from
            ' PermissionSetLicenseAssignments.
            Return Me.usedLicensesField
        End Get
        Set
            ' Assigning Nothing withdraws the count and leaves UsedLicensesSpecified as it was, so
            ' a flagged record then sends nil.
            Me.usedLicensesField = value
            Me.RaisePropertyChanged("UsedLicenses")
        End Set
    End Property
    
    ''' <summary>
    ''' True with UsedLicenses at 7 writes 7 as the last element of the record. True with Nothing
    ''' writes a nil element there.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsedLicensesSpecified() As Boolean
        Get
            Return Me.usedLicensesFieldSpecified
        End Get
        Set
            ' Setting this False after a read drops UsedLicenses from the resent record but keeps
            ' the count in memory.
            Me.usedLicensesFieldSpecified = value
            Me.RaisePropertyChanged("UsedLicensesSpecified")
        End Set
    End Property
End Class
