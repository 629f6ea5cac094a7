' Models a Profile record as a plain data holder that XmlSerializer writes to and reads from XML
' elements in a SOAP exchange, with its own elements following those inherited from sObject. Each
' public property reads or writes one private backing field, and each setter then passes the
' property's own name to RaisePropertyChanged from sObject; getters have no side effects.
' Reference-typed members go out as nil elements when Nothing. Every date and permission value has
' a Boolean Specified switch that the serializer checks, so a caller must set both the value and
' its switch before serializing. Order values 0 to 105 fix the element sequence, and no member
' validates input or keeps an object and its id in step.
Option Strict Off
Option Explicit On

Imports System.ServiceModel


''' <summary>
''' SerializableAttribute lets runtime formatters copy the private fields. DebuggerStepThrough makes
''' the debugger step over these accessors instead of into them. DesignerCategory("code") makes the
''' IDE open the file in the code view. XmlType places this class's XML type in the given namespace,
''' so the serializer qualifies and matches the type and its elements against that namespace rather
''' than the empty one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Profile
    Inherits sObject
    
    ''' <summary>
    ''' Reference-typed members like this one have no Specified flag. Nothing means no value,
    ''' and it is still written as a nil element because the property is IsNullable.
    ''' </summary>
    Private createdByField As User
    
    ''' <summary>
    ''' Held apart from createdByField. Setting either one never updates the other, so the User
    ''' object and this id can disagree.
    ''' </summary>
    Private createdByIdField As String
    
    ''' <summary>
    ''' Starts as Nothing. On its own it decides nothing about output; createdDateFieldSpecified
    ''' does.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Defaults to False, so a new instance writes no CreatedDate element until this is set to
    ''' True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backing string for Description. Only that property's getter and setter touch it, and no
    ''' length or character check is applied anywhere in the class.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Same split as createdByField and createdByIdField: the object and its id are stored and
    ''' set independently.
    ''' </summary>
    Private lastModifiedByField As User
    
    ''' <summary>
    ''' Id string behind LastModifiedById. Nothing derives it from lastModifiedByField, so if a read
    ''' finds only one of the two elements, only that one is filled.
    ''' </summary>
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Stays Nothing until LastModifiedDate is assigned or a read finds that element. Its Specified
    ''' partner on the next field, not this value, decides whether it is written.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' False on a new instance. Before writing LastModifiedDate, the serializer checks this flag
    ''' and does not check whether lastModifiedDateField holds a date.
    ''' </summary>
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Value behind LastReferencedDate. A date kept here is not sent while the flag on the next
    ''' field is False.
    ''' </summary>
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' The serializer sets this True when it reads a LastReferencedDate element. A caller building
    ''' a Profile to send must set it through the property, or the date is left out.
    ''' </summary>
    Private lastReferencedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Value behind LastViewedDate. Example: a date stored with the flag False is kept but not
    ''' written, and Nothing with the flag True writes a nil element.
    ''' </summary>
    Private lastViewedDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Write switch for LastViewedDate. Outside deserialization, only its own property changes it.
    ''' </summary>
    Private lastViewedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference type with no Specified flag, so a Nothing name is written as a nil element,
    ''' not omitted.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' First of the permission pairs. Each Nullable(Of Boolean) holds one of three states
    ''' (Nothing, True or False), and its matching Specified field must be True before the value
    ''' is written. All of these fields start as Nothing with the flag False.
    ''' </summary>
    Private permissionsApiEnabledField As System.Nullable(Of Boolean)
    
    Private permissionsApiEnabledFieldSpecified As Boolean
    
    Private permissionsApiUserOnlyField As System.Nullable(Of Boolean)
    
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
    
    Private permissionsCreateMultiforceField As System.Nullable(Of Boolean)
    
    Private permissionsCreateMultiforceFieldSpecified As Boolean
    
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
    
    Private permissionsInstallMultiforceField As System.Nullable(Of Boolean)
    
    Private permissionsInstallMultiforceFieldSpecified As Boolean
    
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
    
    Private permissionsPublishMultiforceField As System.Nullable(Of Boolean)
    
    Private permissionsPublishMultiforceFieldSpecified As Boolean
    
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
    ''' Date value with the same Specified rule as the other dates, kept after all the
    ''' permission fields.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Switch for SystemModstamp. True with a Nothing date writes a nil SystemModstamp element
    ''' instead of leaving it out.
    ''' </summary>
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Object and id for the licence are stored separately; assigning one leaves the other as
    ''' it was.
    ''' </summary>
    Private userLicenseField As UserLicense
    
    ''' <summary>
    ''' Id string behind UserLicenseId, read and written only through that property and never filled
    ''' from userLicenseField.
    ''' </summary>
    Private userLicenseIdField As String
    
    ''' <summary>
    ''' Backing string for UserType. Nothing is kept as Nothing and written as a nil element, while
    ''' an empty string is written as an empty one.
    ''' </summary>
    Private userTypeField As String
    
    ''' <summary>
    ''' Related records arrive as a QueryResult. Nothing here is written as a nil element.
    ''' </summary>
    Private usersField As QueryResult
    
    ''' <summary>
    ''' Element 0 of this class, written right after the sObject elements. A Nothing value goes
    ''' out as a nil CreatedBy element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            ' Returns the stored User as is. The getter neither loads a record nor falls back to
            ' CreatedById when this is Nothing.
            Return Me.createdByField
        End Get
        Set
            ' The old value is not compared first, so assigning the same User again still raises
            ' the notification on the next line.
            Me.createdByField = value
            ' The string must stay identical to the property name. Listeners match on this
            ' string, and the compiler does not check it, so a mismatch fails silently.
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of CreatedBy: setting the id does not load or replace the User, and setting
    ''' the User does not change this id.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedById() As String
        Get
            ' Returns the stored id string. It is not derived from CreatedBy, so it can be Nothing
            ' while CreatedBy holds a User, or the reverse.
            Return Me.createdByIdField
        End Get
        Set
            ' Stored without format or length checks. An empty string is kept and written as an
            ' empty element, unlike Nothing, which goes out as nil.
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a date does not set CreatedDateSpecified. Unless that flag is True, the date
    ''' never reaches the request.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' Nothing here can mean either never assigned or absent from a response. After a read,
            ' CreatedDateSpecified is what tells those two apart.
            Return Me.createdDateField
        End Get
        Set
            ' Storing Nothing leaves CreatedDateSpecified as it was. If the flag is still
            ' True, the element goes out as nil instead of being dropped.
            Me.createdDateField = value
            ' Only CreatedDate is announced here. No CreatedDateSpecified notification follows
            ' unless the caller also sets that flag.
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Ignored as an element of its own; the serializer uses it only as the on/off switch for
    ''' CreatedDate. After a response is read, False means no CreatedDate element arrived.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' The serializer calls this getter at write time. The flag's value at that moment
            ' decides the output, not its value when CreatedDate was assigned.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Storing True while createdDateField is still Nothing makes the serializer write a
            ' nil CreatedDate element.
            Me.createdDateFieldSpecified = value
            ' This is a separate notification from the one for CreatedDate, so setting both
            ' the value and the flag raises two events.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing description is written as an explicit nil element, not left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Description() As String
        Get
            ' Returns the stored text unchanged. Nothing comes back as Nothing, not as an empty
            ' string.
            Return Me.descriptionField
        End Get
        Set
            ' An empty string and Nothing differ on the wire: the first writes an empty
            ' Description element, the second a nil one.
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 4. Stored independently of LastModifiedById, with the same rules as CreatedBy.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property LastModifiedBy() As User
        Get
            ' Returns the stored User object. LastModifiedById is not consulted, even when this is
            ' Nothing.
            Return Me.lastModifiedByField
        End Get
        Set
            ' Replaces the reference only. The User held before is neither modified nor told about
            ' the change.
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Not kept in step with LastModifiedBy; the caller decides which of the two to fill.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastModifiedById() As String
        Get
            ' Returns the stored id as is. Nothing here alongside a filled LastModifiedBy is a
            ' valid state for this class.
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Needs LastModifiedDateSpecified set to True to be written. The two setters do not touch
    ''' each other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            ' Returns the stored date whether or not LastModifiedDateSpecified is True. The flag
            ' matters only to serialization, not to this getter.
            Return Me.lastModifiedDateField
        End Get
        Set
            ' Example: assigning a date and leaving LastModifiedDateSpecified False keeps the date
            ' here but writes no LastModifiedDate element at position 6.
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for LastModifiedDate, with the same meaning on read and write as
    ''' CreatedDateSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            ' Returns the raw flag. It does not check whether lastModifiedDateField holds a value.
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            ' Clearing the flag leaves the stored date as it was, so setting it True again later
            ' sends that same date.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 7. Written only while LastReferencedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            ' Returns the stored date. It stays Nothing after a read that found no
            ' LastReferencedDate element.
            Return Me.lastReferencedDateField
        End Get
        Set
            ' A new date is not sent until LastReferencedDateSpecified is also True. Setting this
            ' alone raises one notification and changes no output.
            Me.lastReferencedDateField = value
            Me.RaisePropertyChanged("LastReferencedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for LastReferencedDate. After a read, False means the element was absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            ' Returns the raw switch. Nothing computes it from the stored date.
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set
            ' Example: LastReferencedDate holds a date and this is set False. The date stays in
            ' memory, and element 7 is skipped when writing.
            Me.lastReferencedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastReferencedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 8. Written only while LastViewedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            ' Returns the stored date regardless of LastViewedDateSpecified.
            Return Me.lastViewedDateField
        End Get
        Set
            ' Storing Nothing does not clear LastViewedDateSpecified. With that flag still True,
            ' element 8 is written as nil.
            Me.lastViewedDateField = value
            Me.RaisePropertyChanged("LastViewedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for LastViewedDate. Clearing it keeps the stored date but stops it from being
    ''' sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set
            ' Setting True while no date is stored sends a nil LastViewedDate element at position
            ' 8.
            Me.lastViewedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastViewedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 9, the last element before the permission flags start at 10. A Nothing name is
    ''' written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Name() As String
        Get
            ' Returns the stored name without trimming or defaulting.
            Return Me.nameField
        End Get
        Set
            ' Any string is accepted. An empty one is written as an empty Name element rather than
            ' nil.
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 10, the first permission flag. Example: PermissionsApiEnabled = False with
    ''' PermissionsApiEnabledSpecified False writes nothing. The same value with the flag True
    ''' writes a PermissionsApiEnabled element containing false. Nothing with the flag True
    ''' writes the element as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property PermissionsApiEnabled() As System.Nullable(Of Boolean)
        Get
            ' Nothing is also what an absent element leaves behind, so check
            ' PermissionsApiEnabledSpecified to learn whether the value came over the wire.
            Return Me.permissionsApiEnabledField
        End Get
        Set
            ' Setting a value here does not turn PermissionsApiEnabledSpecified on. Callers
            ' must set both, or the change is silently not sent.
            Me.permissionsApiEnabledField = value
            ' This notification names only the value. PermissionsApiEnabledSpecified raises its
            ' own notification when it changes.
            Me.RaisePropertyChanged("PermissionsApiEnabled")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag off the wire itself; the serializer finds it by the name
    ''' PermissionsApiEnabled plus Specified. Renaming either property breaks that pairing
    ''' without any compile error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsApiEnabledSpecified() As Boolean
        Get
            ' The serializer calls this getter at write time, so the flag's value at that moment
            ' decides whether element 10 is written.
            Return Me.permissionsApiEnabledFieldSpecified
        End Get
        Set
            ' Turning the flag off does not clear PermissionsApiEnabled. The stored value
            ' stays and only stops being written.
            Me.permissionsApiEnabledFieldSpecified = value
            ' Example: setting the flag True and then False before sending raises two
            ' notifications and writes no PermissionsApiEnabled element.
            Me.RaisePropertyChanged("PermissionsApiEnabledSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 11. Follows the same Specified rule as PermissionsApiEnabled.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property PermissionsApiUserOnly() As System.Nullable(Of Boolean)
        Get
            ' Returns the three-state value as stored. Nothing does not mean False and should not
            ' be treated as False.
            Return Me.permissionsApiUserOnlyField
        End Get
        Set
            ' Assigning False without setting PermissionsApiUserOnlySpecified writes no element
            ' 11, so the False stays only in memory.
            Me.permissionsApiUserOnlyField = value
            Me.RaisePropertyChanged("PermissionsApiUserOnly")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 11. Case by case: True with a value writes that value, True with Nothing
    ''' writes nil, and False writes nothing whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsApiUserOnlySpecified() As Boolean
        Get
            Return Me.permissionsApiUserOnlyFieldSpecified
        End Get
        Set
            ' Turning the switch on does not give PermissionsApiUserOnly a value. If it is still
            ' Nothing, element 11 goes out as nil.
            Me.permissionsApiUserOnlyFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsApiUserOnlySpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 12. Every permission property from here to PermissionsViewSetup has the same
    ''' shape: a Nullable(Of Boolean) value plus an XmlIgnore Specified switch, each raising its
    ''' own notification.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property PermissionsAssignTopics() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsAssignTopicsField
        End Get
        Set
            Me.permissionsAssignTopicsField = value
            Me.RaisePropertyChanged("PermissionsAssignTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 12. After a read it is True only if a PermissionsAssignTopics element was
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsAssignTopicsSpecified() As Boolean
        Get
            Return Me.permissionsAssignTopicsFieldSpecified
        End Get
        Set
            Me.permissionsAssignTopicsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsAssignTopicsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 13. Sent only while PermissionsAuthorApexSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property PermissionsAuthorApex() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsAuthorApexField
        End Get
        Set
            Me.permissionsAuthorApexField = value
            Me.RaisePropertyChanged("PermissionsAuthorApex")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for PermissionsAuthorApex. The serializer matches it to that property by name alone,
    ''' so both names must change together.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsAuthorApexSpecified() As Boolean
        Get
            Return Me.permissionsAuthorApexFieldSpecified
        End Get
        Set
            Me.permissionsAuthorApexFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsAuthorApexSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 14. Sent only while PermissionsBulkApiHardDeleteSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property PermissionsBulkApiHardDelete() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsBulkApiHardDeleteField
        End Get
        Set
            Me.permissionsBulkApiHardDeleteField = value
            Me.RaisePropertyChanged("PermissionsBulkApiHardDelete")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 14. Its notification is separate; setting it raises none for
    ''' PermissionsBulkApiHardDelete.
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
    ''' Element 15. Example: value True with PermissionsCanInsertFeedSystemFieldsSpecified True
    ''' writes an element holding true. With the flag False, the True stays only in memory.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property PermissionsCanInsertFeedSystemFields() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsCanInsertFeedSystemFieldsField
        End Get
        Set
            Me.permissionsCanInsertFeedSystemFieldsField = value
            Me.RaisePropertyChanged("PermissionsCanInsertFeedSystemFields")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 15. A new Profile leaves it False, so the element is omitted until a
    ''' caller sets it or a read finds it.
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
    ''' Element 16. It comes after PermissionsCanInsertFeedSystemFields because the Order values
    ''' here follow ordinal name order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property PermissionsCanUseNewDashboardBuilder() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsCanUseNewDashboardBuilderField
        End Get
        Set
            Me.permissionsCanUseNewDashboardBuilderField = value
            Me.RaisePropertyChanged("PermissionsCanUseNewDashboardBuilder")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 16. Setting it never changes the stored
    ''' PermissionsCanUseNewDashboardBuilder value.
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
    ''' Element 17. The getter returns the stored value even while the switch is False, so reading
    ''' it does not show what will be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property PermissionsChatterFileLink() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsChatterFileLinkField
        End Get
        Set
            Me.permissionsChatterFileLinkField = value
            Me.RaisePropertyChanged("PermissionsChatterFileLink")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 17. The serializer consults it but never writes it as an element of its
    ''' own.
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
    ''' Element 18. Assigning the same value twice raises two notifications, because no setter in
    ''' this class compares old and new values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property PermissionsChatterInternalUser() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsChatterInternalUserField
        End Get
        Set
            Me.permissionsChatterInternalUserField = value
            Me.RaisePropertyChanged("PermissionsChatterInternalUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 18. Keeping it True after setting the value to Nothing sends nil instead
    ''' of dropping the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsChatterInternalUserSpecified() As Boolean
        Get
            Return Me.permissionsChatterInternalUserFieldSpecified
        End Get
        Set
            Me.permissionsChatterInternalUserFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsChatterInternalUserSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 19. False is a real value here and is written as false once the switch is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property PermissionsChatterInviteExternalUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsChatterInviteExternalUsersField
        End Get
        Set
            Me.permissionsChatterInviteExternalUsersField = value
            Me.RaisePropertyChanged("PermissionsChatterInviteExternalUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 19. It is set separately from the value, in either order, and both must
    ''' be in place before serializing.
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
    ''' Element 20, directly before PermissionsConnectOrgToEnvironmentHub at 21.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property PermissionsChatterOwnGroups() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsChatterOwnGroupsField
        End Get
        Set
            Me.permissionsChatterOwnGroupsField = value
            Me.RaisePropertyChanged("PermissionsChatterOwnGroups")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 20. Unlike the value, it is a plain Boolean with no third state, so it is
    ''' always either on or off.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsChatterOwnGroupsSpecified() As Boolean
        Get
            Return Me.permissionsChatterOwnGroupsFieldSpecified
        End Get
        Set
            Me.permissionsChatterOwnGroupsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsChatterOwnGroupsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 21. To send false, set this to False and
    ''' PermissionsConnectOrgToEnvironmentHubSpecified to True. Setting only the value writes
    ''' nothing, and setting only the switch writes nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property PermissionsConnectOrgToEnvironmentHub() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsConnectOrgToEnvironmentHubField
        End Get
        Set
            Me.permissionsConnectOrgToEnvironmentHubField = value
            Me.RaisePropertyChanged("PermissionsConnectOrgToEnvironmentHub")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 21. It raises a notification under its own name, separate from the
    ''' value's.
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
    ''' Element 22. The storage is Nullable(Of Boolean), so a caller must check HasValue before
    ''' reading Value, which throws when nothing is stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property PermissionsContentAdministrator() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsContentAdministratorField
        End Get
        Set
            Me.permissionsContentAdministratorField = value
            Me.RaisePropertyChanged("PermissionsContentAdministrator")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 22. The serializer only reads this property and never writes it out.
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
    ''' Element 23. Worked case: value Nothing with switch True gives a nil PermissionsConvertLeads
    ''' element, and value Nothing with switch False gives none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property PermissionsConvertLeads() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsConvertLeadsField
        End Get
        Set
            Me.permissionsConvertLeadsField = value
            Me.RaisePropertyChanged("PermissionsConvertLeads")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 23. Turning it off is the one way in this class to stop a stored value
    ''' from being sent without discarding it.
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
    ''' Element 24, the first of the four Create permissions that occupy Order 24 to 27.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property PermissionsCreateCustomizeFilters() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsCreateCustomizeFiltersField
        End Get
        Set
            Me.permissionsCreateCustomizeFiltersField = value
            Me.RaisePropertyChanged("PermissionsCreateCustomizeFilters")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 24. Like every switch here, it starts False until a caller or a read sets
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCreateCustomizeFiltersSpecified() As Boolean
        Get
            Return Me.permissionsCreateCustomizeFiltersFieldSpecified
        End Get
        Set
            Me.permissionsCreateCustomizeFiltersFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCreateCustomizeFiltersSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 25. The setter stores the value even when it equals the current one, and it still
    ''' raises the notification.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property PermissionsCreateMultiforce() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsCreateMultiforceField
        End Get
        Set
            Me.permissionsCreateMultiforceField = value
            Me.RaisePropertyChanged("PermissionsCreateMultiforce")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 25. The serializer pairs it with the value only while its name stays
    ''' exactly the value property's name plus Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCreateMultiforceSpecified() As Boolean
        Get
            Return Me.permissionsCreateMultiforceFieldSpecified
        End Get
        Set
            Me.permissionsCreateMultiforceFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCreateMultiforceSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 26. After deserializing, the value is meaningful only when
    ''' PermissionsCreateTopicsSpecified is True. Otherwise the element did not arrive.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property PermissionsCreateTopics() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsCreateTopicsField
        End Get
        Set
            Me.permissionsCreateTopicsField = value
            Me.RaisePropertyChanged("PermissionsCreateTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 26. Setting it False after a read keeps the received value but stops it
    ''' from being sent back on the next write.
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
    ''' Element 27, the last Create permission before PermissionsCustomMobileAppsAccess at 28.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property PermissionsCreateWorkspaces() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsCreateWorkspacesField
        End Get
        Set
            Me.permissionsCreateWorkspacesField = value
            Me.RaisePropertyChanged("PermissionsCreateWorkspaces")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 27. It is kept apart from the value so that false can be sent explicitly
    ''' instead of being confused with no value.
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
    ''' Element 28. With the switch True, True writes true, False writes false and Nothing writes
    ''' nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property PermissionsCustomMobileAppsAccess() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsCustomMobileAppsAccessField
        End Get
        Set
            Me.permissionsCustomMobileAppsAccessField = value
            Me.RaisePropertyChanged("PermissionsCustomMobileAppsAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 28. Assigning the value does not reset it, so a switch left on from
    ''' earlier still applies to the new value.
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
    ''' Element 29. It sorts before PermissionsCustomizeApplication because, in ordinal order,
    ''' uppercase S precedes lowercase i.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property PermissionsCustomSidebarOnAllPages() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsCustomSidebarOnAllPagesField
        End Get
        Set
            Me.permissionsCustomSidebarOnAllPagesField = value
            Me.RaisePropertyChanged("PermissionsCustomSidebarOnAllPages")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 29. It governs only its own value and has no link to element 30's switch.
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
    ''' Element 30. Note that the element order is alphabetical by name here, so
    ''' PermissionsCustomSidebarOnAllPages (29) comes before PermissionsCustomizeApplication
    ''' (30).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property PermissionsCustomizeApplication() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsCustomizeApplicationField
        End Get
        Set
            Me.permissionsCustomizeApplicationField = value
            Me.RaisePropertyChanged("PermissionsCustomizeApplication")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 30. Its name must track PermissionsCustomizeApplication exactly, letter
    ''' case included, for the serializer to pair them.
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
    ''' Element 31, the first of the D permissions at 31 to 33.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property PermissionsDelegatedPortalUserAdmin() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsDelegatedPortalUserAdminField
        End Get
        Set
            Me.permissionsDelegatedPortalUserAdminField = value
            Me.RaisePropertyChanged("PermissionsDelegatedPortalUserAdmin")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 31. Clearing it leaves PermissionsDelegatedPortalUserAdmin untouched in
    ''' memory.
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
    ''' Element 32. The getter has no side effects, so reading it never raises a notification.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property PermissionsDeleteTopics() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsDeleteTopicsField
        End Get
        Set
            Me.permissionsDeleteTopicsField = value
            Me.RaisePropertyChanged("PermissionsDeleteTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 32. A caller sets it when building a request, and the serializer sets it
    ''' when it reads the element.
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
    ''' Element 33. No setter in this class validates anything, so any of the three states is
    ''' accepted at any time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property PermissionsDistributeFromPersWksp() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsDistributeFromPersWkspField
        End Get
        Set
            Me.permissionsDistributeFromPersWkspField = value
            Me.RaisePropertyChanged("PermissionsDistributeFromPersWksp")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 33. It must be True before the stored PermissionsDistributeFromPersWksp
    ''' reaches the output.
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
    ''' Element 34, the first of the Edit permissions that run from 34 to 41.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property PermissionsEditCaseComments() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditCaseCommentsField
        End Get
        Set
            Me.permissionsEditCaseCommentsField = value
            Me.RaisePropertyChanged("PermissionsEditCaseComments")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 34. Its notification name carries the Specified suffix, matching the
    ''' property name.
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
    ''' Element 35. Example: value False with switch True writes false at position 35, between the
    ''' elements for 34 and 36 if those are written too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property PermissionsEditEvent() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditEventField
        End Get
        Set
            Me.permissionsEditEventField = value
            Me.RaisePropertyChanged("PermissionsEditEvent")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 35. It holds no data of its own beyond on or off.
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
    ''' Element 36. Its Order places it after PermissionsEditEvent and before
    ''' PermissionsEditPublicDocuments, following ordinal name order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property PermissionsEditOppLineItemUnitPrice() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditOppLineItemUnitPriceField
        End Get
        Set
            Me.permissionsEditOppLineItemUnitPriceField = value
            Me.RaisePropertyChanged("PermissionsEditOppLineItemUnitPrice")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 36. Leaving it False is how a caller omits this element while keeping the
    ''' stored value.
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
    ''' Element 37. A value read from a response stays here until overwritten, because nothing
    ''' resets it between calls.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property PermissionsEditPublicDocuments() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditPublicDocumentsField
        End Get
        Set
            Me.permissionsEditPublicDocumentsField = value
            Me.RaisePropertyChanged("PermissionsEditPublicDocuments")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 37. It defaults to False when the object is constructed.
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
    ''' Element 38. It comes before PermissionsEditReports because, after the shared Re, a precedes
    ''' p.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property PermissionsEditReadonlyFields() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditReadonlyFieldsField
        End Get
        Set
            Me.permissionsEditReadonlyFieldsField = value
            Me.RaisePropertyChanged("PermissionsEditReadonlyFields")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 38. Changing it raises exactly one notification, named
    ''' PermissionsEditReadonlyFieldsSpecified.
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
    ''' Element 39. Example: switch True and value True write a PermissionsEditReports element
    ''' containing true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property PermissionsEditReports() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditReportsField
        End Get
        Set
            Me.permissionsEditReportsField = value
            Me.RaisePropertyChanged("PermissionsEditReports")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 39. It has no effect on what the PermissionsEditReports getter returns.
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
    ''' Element 40. Storing Nothing is allowed, and with the switch on it is sent as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property PermissionsEditTask() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditTaskField
        End Get
        Set
            Me.permissionsEditTaskField = value
            Me.RaisePropertyChanged("PermissionsEditTask")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 40. XmlIgnore keeps the serializer from writing it as an element of its
    ''' own.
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
    ''' Element 41, the last Edit permission before the Email group at 42.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property PermissionsEditTopics() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditTopicsField
        End Get
        Set
            Me.permissionsEditTopicsField = value
            Me.RaisePropertyChanged("PermissionsEditTopics")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 41. It must be True at the moment of serializing, not merely when the
    ''' value was set.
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
    ''' Element 42, the first of the Email permissions at 42 and 43.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property PermissionsEmailAdministration() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEmailAdministrationField
        End Get
        Set
            Me.permissionsEmailAdministrationField = value
            Me.RaisePropertyChanged("PermissionsEmailAdministration")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 42. It is False on a new instance, and the serializer sets it True when
    ''' it reads the element.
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
    ''' Element 43. The value and its switch are independent fields, so they can be set in either
    ''' order before writing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property PermissionsEmailTemplateManagement() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEmailTemplateManagementField
        End Get
        Set
            Me.permissionsEmailTemplateManagementField = value
            Me.RaisePropertyChanged("PermissionsEmailTemplateManagement")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 43. Flipping it neither copies nor clears the value.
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
    ''' Element 44. Nothing here after a response can mean the element was absent, so check
    ''' PermissionsEnableNotificationsSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property PermissionsEnableNotifications() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEnableNotificationsField
        End Get
        Set
            Me.permissionsEnableNotificationsField = value
            Me.RaisePropertyChanged("PermissionsEnableNotifications")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 44. It raises its own notification, independent of the value's.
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
    ''' Element 45. It sorts before PermissionsForceTwoFactor because, after the shared F, l
    ''' precedes o.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property PermissionsFlowUFLRequired() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsFlowUFLRequiredField
        End Get
        Set
            Me.permissionsFlowUFLRequiredField = value
            Me.RaisePropertyChanged("PermissionsFlowUFLRequired")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 45. Keep it False to leave the element out of the output.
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
    ''' Element 46. Worked case: value True with switch False means the getter returns True but no
    ''' element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property PermissionsForceTwoFactor() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsForceTwoFactorField
        End Get
        Set
            Me.permissionsForceTwoFactorField = value
            Me.RaisePropertyChanged("PermissionsForceTwoFactor")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 46. The serializer matches it to PermissionsForceTwoFactor by name.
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
    ''' Element 47, the first of the Identity pair at 47 and 48.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property PermissionsIdentityConnect() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsIdentityConnectField
        End Get
        Set
            Me.permissionsIdentityConnectField = value
            Me.RaisePropertyChanged("PermissionsIdentityConnect")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 47. It is not tied to PermissionsIdentityEnabledSpecified, which is the
    ''' switch for the next element.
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
    ''' Element 48. Each Identity value is written on its own switch, so one can be sent without the
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property PermissionsIdentityEnabled() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsIdentityEnabledField
        End Get
        Set
            Me.permissionsIdentityEnabledField = value
            Me.RaisePropertyChanged("PermissionsIdentityEnabled")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 48. False leaves position 48 out of the written sequence without shifting
    ''' any later Order value.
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
    ''' Element 49. The value holds True, False or Nothing, and with the switch on these are written
    ''' as true, false or nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property PermissionsImportLeads() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsImportLeadsField
        End Get
        Set
            Me.permissionsImportLeadsField = value
            Me.RaisePropertyChanged("PermissionsImportLeads")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 49. Its getter returns the field directly with no computation.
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
    ''' Element 50. Assigning a value raises a PermissionsInboundMigrationToolsUser notification but
    ''' leaves the switch as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property PermissionsInboundMigrationToolsUser() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsInboundMigrationToolsUserField
        End Get
        Set
            Me.permissionsInboundMigrationToolsUserField = value
            Me.RaisePropertyChanged("PermissionsInboundMigrationToolsUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 50. Code that copies values from one Profile to another must copy this
    ''' switch too, or the copy sends nothing for this permission.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property PermissionsInstallMultiforce() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsInstallMultiforceField
        End Get
        Set
            Me.permissionsInstallMultiforceField = value
            Me.RaisePropertyChanged("PermissionsInstallMultiforce")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 51. It starts False and changes only through this setter or a read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsInstallMultiforceSpecified() As Boolean
        Get
            Return Me.permissionsInstallMultiforceFieldSpecified
        End Get
        Set
            Me.permissionsInstallMultiforceFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsInstallMultiforceSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 52, the first of the Manage permissions, which run in ordinal name order through 74.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property PermissionsManageAnalyticSnapshots() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageAnalyticSnapshotsField
        End Get
        Set
            Me.permissionsManageAnalyticSnapshotsField = value
            Me.RaisePropertyChanged("PermissionsManageAnalyticSnapshots")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 52. The serializer pairs it with PermissionsManageAnalyticSnapshots by
    ''' name.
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
    ''' Element 53. Example: switch True with value Nothing writes a nil
    ''' PermissionsManageAuthProviders element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
    Public Property PermissionsManageAuthProviders() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageAuthProvidersField
        End Get
        Set
            Me.permissionsManageAuthProvidersField = value
            Me.RaisePropertyChanged("PermissionsManageAuthProviders")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 53. Setting it False keeps the stored value for a later write.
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
    ''' Element 54. Setters store without comparing, so assigning False repeatedly raises a
    ''' notification each time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
    Public Property PermissionsManageBusinessHourHolidays() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageBusinessHourHolidaysField
        End Get
        Set
            Me.permissionsManageBusinessHourHolidaysField = value
            Me.RaisePropertyChanged("PermissionsManageBusinessHourHolidays")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 54. It is a plain Boolean, so unlike the value it cannot be Nothing.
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
    ''' Element 55, after ManageBusinessHourHolidays and before ManageCases.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
    Public Property PermissionsManageCallCenters() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageCallCentersField
        End Get
        Set
            Me.permissionsManageCallCentersField = value
            Me.RaisePropertyChanged("PermissionsManageCallCenters")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 55. After a read, it records whether a PermissionsManageCallCenters
    ''' element arrived.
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
    ''' Element 56. Cases sorts before Categories because, after the shared Ca, s precedes t.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
    Public Property PermissionsManageCases() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageCasesField
        End Get
        Set
            Me.permissionsManageCasesField = value
            Me.RaisePropertyChanged("PermissionsManageCases")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 56. It is independent of every other switch in the class.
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
    ''' Element 57. Its getter returns Nothing on a new instance, and only an assignment or a read
    ''' changes that.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
    Public Property PermissionsManageCategories() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageCategoriesField
        End Get
        Set
            Me.permissionsManageCategoriesField = value
            Me.RaisePropertyChanged("PermissionsManageCategories")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 57. Callers building a Profile to send must set it to True explicitly.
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
    ''' Element 58, placed before the three ManageContent permissions at 59 to 61.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
    Public Property PermissionsManageChatterMessages() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageChatterMessagesField
        End Get
        Set
            Me.permissionsManageChatterMessagesField = value
            Me.RaisePropertyChanged("PermissionsManageChatterMessages")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 58. Clearing it raises no notification for the value property.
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
    ''' Element 59, the first of ManageContentPermissions, ManageContentProperties and
    ''' ManageContentTypes, each with its own switch.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
    Public Property PermissionsManageContentPermissions() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageContentPermissionsField
        End Get
        Set
            Me.permissionsManageContentPermissionsField = value
            Me.RaisePropertyChanged("PermissionsManageContentPermissions")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 59. Turning on one ManageContent switch writes only that one element.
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
    ''' Element 60. Permissions sorts before Properties because, after the shared P, e precedes r.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
    Public Property PermissionsManageContentProperties() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageContentPropertiesField
        End Get
        Set
            Me.permissionsManageContentPropertiesField = value
            Me.RaisePropertyChanged("PermissionsManageContentProperties")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 60. The serializer reads it, and callers or the reader set it.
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
    ''' Element 61. Example: value False with switch True writes a PermissionsManageContentTypes
    ''' element containing false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
    Public Property PermissionsManageContentTypes() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageContentTypesField
        End Get
        Set
            Me.permissionsManageContentTypesField = value
            Me.RaisePropertyChanged("PermissionsManageContentTypes")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 61. It starts False, so the element is omitted by default.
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
    ''' Element 62. Css follows Content because, after the shared C, s comes after o.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=62)>  _
    Public Property PermissionsManageCssUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageCssUsersField
        End Get
        Set
            Me.permissionsManageCssUsersField = value
            Me.RaisePropertyChanged("PermissionsManageCssUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 62. False means the element is skipped even if a value is stored.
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
    ''' Element 63, between ManageCssUsers and ManageDashboards.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
    Public Property PermissionsManageCustomReportTypes() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageCustomReportTypesField
        End Get
        Set
            Me.permissionsManageCustomReportTypesField = value
            Me.RaisePropertyChanged("PermissionsManageCustomReportTypes")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 63. Changing it raises only its own notification.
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
    ''' Element 64. The value is stored as given and is not checked against any other permission in
    ''' this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
    Public Property PermissionsManageDashboards() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageDashboardsField
        End Get
        Set
            Me.permissionsManageDashboardsField = value
            Me.RaisePropertyChanged("PermissionsManageDashboards")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 64. After construction, only a read or this setter can turn it on.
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
    ''' Element 65, the first of the ManageData pair at 65 and 66.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
    Public Property PermissionsManageDataCategories() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageDataCategoriesField
        End Get
        Set
            Me.permissionsManageDataCategoriesField = value
            Me.RaisePropertyChanged("PermissionsManageDataCategories")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 65. Each ManageData value has its own switch, and setting one does not
    ''' affect the other.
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
    ''' Element 66. Worked case: value True with switch True writes true. If the switch is then set
    ''' False, nothing is written, while the getter still returns True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
    Public Property PermissionsManageDataIntegrations() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageDataIntegrationsField
        End Get
        Set
            Me.permissionsManageDataIntegrationsField = value
            Me.RaisePropertyChanged("PermissionsManageDataIntegrations")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 66. Its getter just returns the field.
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
    ''' Element 67. Assigning Nothing drops the stored value but leaves the switch as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
    Public Property PermissionsManageEmailClientConfig() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageEmailClientConfigField
        End Get
        Set
            Me.permissionsManageEmailClientConfigField = value
            Me.RaisePropertyChanged("PermissionsManageEmailClientConfig")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 67. True with Nothing stored sends nil.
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
    ''' Element 68, between ManageEmailClientConfig and ManageLeads.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
    Public Property PermissionsManageInteraction() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageInteractionField
        End Get
        Set
            Me.permissionsManageInteractionField = value
            Me.RaisePropertyChanged("PermissionsManageInteraction")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 68. It defaults to False, so a fresh instance leaves the element out.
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
    ''' Element 69. The value alone never reaches the output, because its switch must be True as
    ''' well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
    Public Property PermissionsManageLeads() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageLeadsField
        End Get
        Set
            Me.permissionsManageLeadsField = value
            Me.RaisePropertyChanged("PermissionsManageLeads")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 69. The serializer pairs it by the name PermissionsManageLeads plus
    ''' Specified.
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
    ''' Element 70. Reading the value returns whichever came later, the last assignment or the last
    ''' read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
    Public Property PermissionsManageMobile() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageMobileField
        End Get
        Set
            Me.permissionsManageMobileField = value
            Me.RaisePropertyChanged("PermissionsManageMobile")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 70. The serializer sets it when the element is present in a response.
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
    ''' Element 71, before ManageRemoteAccess at 72.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
    Public Property PermissionsManageNetworks() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageNetworksField
        End Get
        Set
            Me.permissionsManageNetworksField = value
            Me.RaisePropertyChanged("PermissionsManageNetworks")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 71. Changing it raises a notification even when the new value equals the
    ''' old one.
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
    ''' Element 72. Example: value Nothing with switch False writes no element, and value Nothing
    ''' with switch True writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
    Public Property PermissionsManageRemoteAccess() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageRemoteAccessField
        End Get
        Set
            Me.permissionsManageRemoteAccessField = value
            Me.RaisePropertyChanged("PermissionsManageRemoteAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 72. It is kept separate from the stored value and never derived from it.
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
    ''' Element 73, the last Manage permission before PermissionsManageUsers at 74.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=73)>  _
    Public Property PermissionsManageSolutions() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageSolutionsField
        End Get
        Set
            Me.permissionsManageSolutionsField = value
            Me.RaisePropertyChanged("PermissionsManageSolutions")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 73. It starts False and has to be set before this element is sent.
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
    ''' Element 74. Sent only while PermissionsManageUsersSpecified is True. A False value with
    ''' the flag True is written as false, which is different from leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=74)>  _
    Public Property PermissionsManageUsers() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsManageUsersField
        End Get
        Set
            Me.permissionsManageUsersField = value
            Me.RaisePropertyChanged("PermissionsManageUsers")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 74. With it False, a stored False is not written, so the output cannot be
    ''' told apart from having no value at all.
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
    ''' Element 75. MassInlineEdit follows ManageUsers because, after the shared Ma, s comes after
    ''' n.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=75)>  _
    Public Property PermissionsMassInlineEdit() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsMassInlineEditField
        End Get
        Set
            Me.permissionsMassInlineEditField = value
            Me.RaisePropertyChanged("PermissionsMassInlineEdit")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 75. Nothing else in this class reads it; only the serializer and callers
    ''' do.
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
    ''' Element 76. It comes before ModifyAllData at 77 because, after the shared Mod, e precedes i.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=76)>  _
    Public Property PermissionsModerateChatter() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsModerateChatterField
        End Get
        Set
            Me.permissionsModerateChatterField = value
            Me.RaisePropertyChanged("PermissionsModerateChatter")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 76. It must be True at write time for the value to be sent.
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
    ''' Element 77. As with the other flags, Nothing with PermissionsModifyAllDataSpecified True
    ''' goes out as nil, not as false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=77)>  _
    Public Property PermissionsModifyAllData() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsModifyAllDataField
        End Get
        Set
            Me.permissionsModifyAllDataField = value
            Me.RaisePropertyChanged("PermissionsModifyAllData")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 77. True with a stored value writes that value, and False omits the
    ''' element while keeping the value.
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
    ''' Element 78. The getter returns the raw Nullable, so callers must check HasValue before
    ''' reading Value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=78)>  _
    Public Property PermissionsNewReportBuilder() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsNewReportBuilderField
        End Get
        Set
            Me.permissionsNewReportBuilderField = value
            Me.RaisePropertyChanged("PermissionsNewReportBuilder")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 78. It defaults to False.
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
    ''' Element 79, the only permission whose name after Permissions starts with O.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=79)>  _
    Public Property PermissionsOutboundMigrationToolsUser() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsOutboundMigrationToolsUserField
        End Get
        Set
            Me.permissionsOutboundMigrationToolsUserField = value
            Me.RaisePropertyChanged("PermissionsOutboundMigrationToolsUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 79. After a read, True means a PermissionsOutboundMigrationToolsUser
    ''' element was found.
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
    ''' Element 80, the first of the P permissions at 80 to 82.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=80)>  _
    Public Property PermissionsPasswordNeverExpires() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsPasswordNeverExpiresField
        End Get
        Set
            Me.permissionsPasswordNeverExpiresField = value
            Me.RaisePropertyChanged("PermissionsPasswordNeverExpires")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 80. Its notification is distinct from the one
    ''' PermissionsPasswordNeverExpires raises.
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
    ''' Element 81. Example: switch True and value True write true between the PasswordNeverExpires
    ''' and PublishMultiforce elements, if those are written too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=81)>  _
    Public Property PermissionsPortalSuperUser() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsPortalSuperUserField
        End Get
        Set
            Me.permissionsPortalSuperUserField = value
            Me.RaisePropertyChanged("PermissionsPortalSuperUser")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 81. It starts False.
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
    ''' Element 82, the last P permission.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=82)>  _
    Public Property PermissionsPublishMultiforce() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsPublishMultiforceField
        End Get
        Set
            Me.permissionsPublishMultiforceField = value
            Me.RaisePropertyChanged("PermissionsPublishMultiforce")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 82. Clearing it omits the element and keeps the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsPublishMultiforceSpecified() As Boolean
        Get
            Return Me.permissionsPublishMultiforceFieldSpecified
        End Get
        Set
            Me.permissionsPublishMultiforceFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsPublishMultiforceSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 83, the first of the R permissions at 83 to 85.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=83)>  _
    Public Property PermissionsResetPasswords() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsResetPasswordsField
        End Get
        Set
            Me.permissionsResetPasswordsField = value
            Me.RaisePropertyChanged("PermissionsResetPasswords")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 83. It must accompany any value meant to be sent.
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
    ''' Element 84. RunFlow precedes RunReports because F precedes R.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=84)>  _
    Public Property PermissionsRunFlow() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsRunFlowField
        End Get
        Set
            Me.permissionsRunFlowField = value
            Me.RaisePropertyChanged("PermissionsRunFlow")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 84. It is set separately from the value.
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
    ''' Element 85, the last R permission.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=85)>  _
    Public Property PermissionsRunReports() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsRunReportsField
        End Get
        Set
            Me.permissionsRunReportsField = value
            Me.RaisePropertyChanged("PermissionsRunReports")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 85. After a read, it shows whether the element arrived.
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
    ''' Element 86, the first of the Schedule pair at 86 and 87.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=86)>  _
    Public Property PermissionsScheduleJob() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsScheduleJobField
        End Get
        Set
            Me.permissionsScheduleJobField = value
            Me.RaisePropertyChanged("PermissionsScheduleJob")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 86. Each Schedule value has its own switch.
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
    ''' Element 87. Assigning it raises one notification and leaves the switch alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=87)>  _
    Public Property PermissionsScheduleReports() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsScheduleReportsField
        End Get
        Set
            Me.permissionsScheduleReportsField = value
            Me.RaisePropertyChanged("PermissionsScheduleReports")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 87. It defaults to False.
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
    ''' Element 88, between ScheduleReports and SolutionImport.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=88)>  _
    Public Property PermissionsSendSitRequests() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsSendSitRequestsField
        End Get
        Set
            Me.permissionsSendSitRequestsField = value
            Me.RaisePropertyChanged("PermissionsSendSitRequests")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 88. Renaming the value property without renaming this one breaks the
    ''' pairing.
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
    ''' Element 89. With its switch True, Nothing is sent as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=89)>  _
    Public Property PermissionsSolutionImport() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsSolutionImportField
        End Get
        Set
            Me.permissionsSolutionImportField = value
            Me.RaisePropertyChanged("PermissionsSolutionImport")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 89. Its getter and setter touch only this flag.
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
    ''' Element 90, the first of the TransferAny trio at 90 to 92, in the order Case, Entity, Lead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=90)>  _
    Public Property PermissionsTransferAnyCase() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsTransferAnyCaseField
        End Get
        Set
            Me.permissionsTransferAnyCaseField = value
            Me.RaisePropertyChanged("PermissionsTransferAnyCase")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 90. Each TransferAny value is switched on its own.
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
    ''' Element 91. Example: switch True with value False writes false, and switch False writes
    ''' nothing whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=91)>  _
    Public Property PermissionsTransferAnyEntity() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsTransferAnyEntityField
        End Get
        Set
            Me.permissionsTransferAnyEntityField = value
            Me.RaisePropertyChanged("PermissionsTransferAnyEntity")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 91. It starts False.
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
    ''' Element 92, the last TransferAny permission.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=92)>  _
    Public Property PermissionsTransferAnyLead() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsTransferAnyLeadField
        End Get
        Set
            Me.permissionsTransferAnyLeadField = value
            Me.RaisePropertyChanged("PermissionsTransferAnyLead")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 92. Its getter performs no computation.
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
    ''' Element 93, before UseTeamReassignWizards at 94.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=93)>  _
    Public Property PermissionsTwoFactorApi() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsTwoFactorApiField
        End Get
        Set
            Me.permissionsTwoFactorApiField = value
            Me.RaisePropertyChanged("PermissionsTwoFactorApi")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 93. Setting it raises a notification even when the value does not change.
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
    ''' Element 94, the only U permission, just before the View group that starts at 95.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=94)>  _
    Public Property PermissionsUseTeamReassignWizards() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsUseTeamReassignWizardsField
        End Get
        Set
            Me.permissionsUseTeamReassignWizardsField = value
            Me.RaisePropertyChanged("PermissionsUseTeamReassignWizards")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 94. Like the rest, it is consulted only when the object is serialized.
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
    ''' Element 95. As with the other flags, the stored value is written only while
    ''' PermissionsViewAllDataSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=95)>  _
    Public Property PermissionsViewAllData() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsViewAllDataField
        End Get
        Set
            Me.permissionsViewAllDataField = value
            Me.RaisePropertyChanged("PermissionsViewAllData")
        End Set
    End Property
    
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
    ''' Element 96. The getter returns the stored value whether or not the switch is on.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=96)>  _
    Public Property PermissionsViewContent() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsViewContentField
        End Get
        Set
            Me.permissionsViewContentField = value
            Me.RaisePropertyChanged("PermissionsViewContent")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 96. It alone decides whether the element is written.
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
    ''' Element 97, between ViewContent and ViewHelpLink.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=97)>  _
    Public Property PermissionsViewDataCategories() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsViewDataCategoriesField
        End Get
        Set
            Me.permissionsViewDataCategoriesField = value
            Me.RaisePropertyChanged("PermissionsViewDataCategories")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 97. It starts False and is matched to its value by name.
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
    ''' Element 98. Example: value True with switch True writes true at position 98.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=98)>  _
    Public Property PermissionsViewHelpLink() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsViewHelpLinkField
        End Get
        Set
            Me.permissionsViewHelpLinkField = value
            Me.RaisePropertyChanged("PermissionsViewHelpLink")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 98. It defaults to False.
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
    ''' Element 99, the second-to-last permission.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=99)>  _
    Public Property PermissionsViewMyTeamsDashboards() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsViewMyTeamsDashboardsField
        End Get
        Set
            Me.permissionsViewMyTeamsDashboardsField = value
            Me.RaisePropertyChanged("PermissionsViewMyTeamsDashboards")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 99. It must be set before serializing for the value to appear.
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
    ''' Element 100, the last permission flag. A new flag placed after it would push
    ''' SystemModstamp and every later Order value up by one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=100)>  _
    Public Property PermissionsViewSetup() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsViewSetupField
        End Get
        Set
            Me.permissionsViewSetupField = value
            Me.RaisePropertyChanged("PermissionsViewSetup")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for element 100, the last permission switch. SystemModstamp and its own switch come
    ''' next.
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
    ''' Element 101. A date with the same Specified rule as CreatedDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=101)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Returns the stored timestamp. Nothing in the class updates it automatically when
            ' other members change.
            Return Me.systemModstampField
        End Get
        Set
            ' Assigning a date leaves SystemModstampSpecified as it was, so the new date is not
            ' sent unless that switch is True.
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' Switch for SystemModstamp. A new instance leaves it False, so no SystemModstamp element
    ''' is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' Setting True while no date is stored writes a nil SystemModstamp element.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 102. Stored apart from UserLicenseId; neither setter updates the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=102)>  _
    Public Property UserLicense() As UserLicense
        Get
            ' Returns the stored object, which is never looked up from UserLicenseId.
            Return Me.userLicenseField
        End Get
        Set
            ' Replacing the object leaves UserLicenseId unchanged, so the two can refer to
            ' different licences in the written XML.
            Me.userLicenseField = value
            Me.RaisePropertyChanged("UserLicense")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 103. Holds only the id string. A Nothing value is written as nil even when
    ''' UserLicense is filled.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=103)>  _
    Public Property UserLicenseId() As String
        Get
            ' Returns the id as stored, including Nothing.
            Return Me.userLicenseIdField
        End Get
        Set
            Me.userLicenseIdField = value
            Me.RaisePropertyChanged("UserLicenseId")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 104. Plain string with no checks, so any text, including empty, is stored and
    ''' sent as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=104)>  _
    Public Property UserType() As String
        Get
            ' Returns the stored string unchanged.
            Return Me.userTypeField
        End Get
        Set
            Me.userTypeField = value
            Me.RaisePropertyChanged("UserType")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 105, the last one in this class, so an element added after it would take Order
    ''' 106. A Nothing value is written as a nil Users element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=105)>  _
    Public Property Users() As QueryResult
        Get
            ' Returns the stored QueryResult, which is Nothing on a new instance until assigned or
            ' read.
            Return Me.usersField
        End Get
        Set
            ' Replaces the reference only. The QueryResult held before is not modified.
            Me.usersField = value
            Me.RaisePropertyChanged("Users")
        End Set
    End Property
End Class
