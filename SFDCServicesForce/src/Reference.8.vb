' Defines XML-serializable record classes for a SOAP service. sObject is the base every record
' type derives from, and workdaycnt__c is one such record with its own fields. XmlSerializer reads
' and writes them under one shared XML namespace. It emits the base members fieldsToNull and Id
' first, then each derived type's members in the Order values on its properties. Every property
' setter stores its value and then calls the shared RaisePropertyChanged, so listeners see each
' change. Optional dates and booleans use a value-plus-Specified pair of properties, and callers
' must set both for the element to be written.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The XmlInclude list registers every derived record type with XmlSerializer, so a member typed as
''' sObject can hold any of them. The serializer writes the actual class as an xsi:type attribute
''' and maps it back to that class when reading. A subclass missing from this list makes serializing
''' such a member fail with an InvalidOperationException, so any new record class must be added
''' here. All classes here use the same XmlType namespace, so type names resolve within this one
''' set. DebuggerStepThrough makes the debugger step over these accessors rather than into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AggregateResult)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AcceptedEventRelation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(User)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Contact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Account)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UserRecordAccess)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Profile)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UserLicense)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UserRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType([Event])),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Name)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RecordType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountContactRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountPartner)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Opportunity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Campaign)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Pricebook2)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountShare)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ActivityHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AdditionalNumber)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Announcement)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FeedItem)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CollaborationGroup)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ApexClass)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ApexComponent)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ApexLog)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ApexPage)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ApexTestQueueItem)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ApexTestResult)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncApexJob)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ApexTrigger)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AppMenuItem)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Approval)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Contract)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Asset)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Product2)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AssetFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AssignmentRule)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AttachedContentDocument)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContentDocument)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContentVersion)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Attachment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthProvider)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthSession)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BPO_Price__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Rentalitem__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BrandTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BusinessHours)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BusinessProcess)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CallCenter)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignMember)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Lead)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignMemberStatus)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignShare)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType([Case])),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseComment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseContactRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseShare)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseSolution)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Solution)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseStatus)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseTeamMember)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseTeamRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseTeamTemplateMember)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseTeamTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseTeamTemplateRecord)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CategoryData)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CategoryNode)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChatterActivity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ClientBrowser)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CollaborationGroupFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CollaborationGroupMember)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CollaborationGroupMemberRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CollaborationInvitation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CombinedAttachment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Community)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactShare)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContentDocumentFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContentDocumentHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContentDocumentLink)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContentVersionHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContractContactRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContractFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContractHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ContractStatus)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CronJobDetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CronTrigger)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Customer__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Dashboard)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Folder)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DashboardComponent)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DashboardComponentFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DashboardFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeclinedEventRelation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Device__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Device__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Lot__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(kittinganken__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ProductMaster__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Document)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DocumentAttachmentMap)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Domain)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DomainSite)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Site)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(EmailServicesAddress)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Task)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(EmailTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(EntitySubscription)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(EventFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(EventRelation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FeedComment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FeedLike)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FeedPollChoice)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FeedPollVote)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FeedTrackedChange)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FieldPermissions)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PermissionSet)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FiscalYearSettings)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ForecastShare)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Group)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GroupMember)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Idea)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(IdeaComment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LeadFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LeadHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LeadStatus)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LoginHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LoginIp)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Lot__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MailmergeTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MobileDeviceRegistrar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Note)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteAndAttachment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ObjectPermissions)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OpenActivity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunityCompetitor)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunityContactRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunityFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunityFieldHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunityHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunityLineItem)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PricebookEntry)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunityPartner)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunityShare)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunityStage)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OrgWideEmailAddress)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Organization)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OwnedContentDocument)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Partner)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Period)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PermissionSetAssignment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PermissionSetLicense)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PermissionSetLicenseAssign)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Pricebook2History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ProcessInstance)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ProcessInstanceHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ProcessInstanceStep)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ProcessInstanceWorkitem)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Product2Feed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ProductMaster__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PushTopic)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(QueueSobject)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RecentlyViewed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Report)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReportFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SFshitsumon__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SFshitsumon__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesTax__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Scontrol)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetupEntityAccess)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SiteFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SiteHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionHistory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionStatus)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(StaticResource)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskPriority)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskStatus)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Topic)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicAssignment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UndecidedEventRelation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UserFeed)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UserLogin)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UserPreference)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UserProfile)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Vote)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WebLink)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Well_Known__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Well_Known__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkPlanbaseMaster__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ankenjyoho__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ankenjyoho__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(elite__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(basePerDay__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(workplan__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(billing_cd__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(billing_cd__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(kokyaku__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(policy_year__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(device_kind__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(device_price__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(elite__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(holiday_m__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(kittinganken__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(kokyaku__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(mm_kamoku__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(mm_kamoku__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(option_history__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tanmatujyoho__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tanka__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(option_setting__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(option_setting__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(rentalTask__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(rentalTask__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(support_workers__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(seikyu__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(seikyu__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(seikyumeisai_WORK__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(seikyumeisai__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(seikyumeisai__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(support_workers__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(system_setting__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(system_setting__c)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tanka__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tanmatujyoho__History)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LeadShare)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(HashtagDefinition)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Holiday)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(EmailServicesFunction)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(EmailStatus)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(workdaycnt__c)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class sObject
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the array exposed by fieldsToNull. It starts as Nothing until a caller or the
    ''' deserializer assigns an array.
    ''' </summary>
    Private fieldsToNullField() As String
    
    ''' <summary>
    ''' Backing store for Id. It stays Nothing on a new object until a caller or the deserializer
    ''' sets it.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' There is no XmlArray wrapper, so each string in the array is written as its own fieldsToNull
    ''' element, in array order; for example {"A","B"} yields two sibling fieldsToNull elements.
    ''' Order 0 puts them before Id. Because XmlSerializer writes base-class members first, they
    ''' also precede every derived-class member, even though derived classes restart their Order at
    ''' 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fieldsToNull", IsNullable:=true, Order:=0)>  _
    Public Property fieldsToNull() As String()
        Get
            ' Returns the same array instance the caller assigned. Changing its items afterwards
            ' changes what gets serialized, without raising PropertyChanged.
            Return Me.fieldsToNullField
        End Get
        Set
            ' The field is assigned before the notification, so handlers that read the property
            ' see the new value. The event fires on every assignment, even when the value is
            ' unchanged.
            Me.fieldsToNullField = value
            Me.RaisePropertyChanged("fieldsToNull")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable makes a Nothing Id go out as an element marked xsi:nil rather than being left
    ''' out. Order 1 keeps it right after the fieldsToNull elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("Id")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised through RaisePropertyChanged after every property set in this class or a derived one.
    ''' VB backs it with the hidden PropertyChangedEvent field that the helper reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared notification helper for this class and every subclass. Being Protected, it can only
    ''' be called from within the hierarchy, and here each setter calls it. The string passed must
    ''' equal the property's own name for name-based bindings to match it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means a handler removed on another thread between
        ' the check and the call cannot leave the invocation with Nothing, which would throw a
        ' NullReferenceException.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the field is Nothing and the method returns without doing anything.
        If (Not (changedHandler) Is Nothing) Then
            ' Each call allocates new event args carrying the property name. The sender is the
            ' record itself, so one handler can tell apart the many records it listens to.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Only XmlType is declared here because this class registers no subclasses of its own. It inherits
''' fieldsToNull, Id and the notification helper from sObject, and its own elements follow those two
''' in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class workdaycnt__c
    Inherits sObject
    
    ''' <summary>
    ''' Each backing field below is Nothing or False on a new object. Reference-typed ones are
    ''' written as nil elements while Nothing. The three date fields and isDeletedField each pair
    ''' with a Boolean Specified flag, and that flag alone decides whether the element is written.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable, so a record read without this element leaves it Nothing. The paired flag below,
    ''' not this value, controls whether it is written.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' False by default, so a fresh record omits CreatedDate from the XML until a caller sets this
    ''' to True. The deserializer sets it True when the element is present in the input.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    Private workplanID2__cField As String
    
    ''' <summary>
    ''' Typed as workplan__c, so the nested workplanID2__r element is read into a full workplan__c
    ''' instance rather than into a string.
    ''' </summary>
    Private workplanID2__rField As workplan__c
    
    ''' <summary>
    ''' Order values on this class run from 0 to 19 without gaps. Once any member has an Order,
    ''' XmlSerializer expects one on every serialized member, so a new property needs an Order too.
    ''' Renumbering changes the element sequence on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            ' Assigning Nothing clears the value and still raises the event. The next
            ' serialization then writes a nil AttachedContentDocuments element.
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds a User object while CreatedById holds a String. They are written as separate elements,
    ''' and setting one does not change the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a date here is not enough to send it, because XmlSerializer checks
    ''' CreatedDateSpecified and omits the element when that is False. For example, a date plus
    ''' CreatedDateSpecified True writes the element. Leaving the flag False drops it, and setting
    ''' the flag True with a Nothing date writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to CreatedDate purely
    ''' through the naming pattern of property name plus Specified, so renaming either one breaks
    ''' the link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other QueryResult properties, a Nothing value here is written as a nil element, not
    ''' omitted, because reference-typed members have no Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nullable Boolean keeps three states apart: Nothing, False and True. Whether it is written
    ''' depends on IsDeletedSpecified, not on whether a value is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this flag raises its own PropertyChanged, separate from the one raised by IsDeleted,
    ''' so a caller that sets both produces two notifications.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Pairs with LastModifiedById the same way CreatedBy pairs with CreatedById: two independent
    ''' elements that the class never synchronizes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same value-plus-flag rule as CreatedDate: the element is written only while
    ''' LastModifiedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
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
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' No ElementName is given, so the element name is the property name, Name. This holds for
    ''' every property here, so renaming a property changes the element it reads and writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same Specified rule. RaisePropertyChanged fires separately for the value and the
    ''' flag, so listeners cannot rely on the flag already matching when the value's notification
    ''' arrives; the caller decides which to set first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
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
    ''' A Nothing value is written as a nil element, like the other reference-typed members, since
    ''' there is no Specified flag for it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and sent as a plain String. Nothing in this class checks its format or that it agrees
    ''' with workplanID2__r.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property workplanID2__c() As String
        Get
            Return Me.workplanID2__cField
        End Get
        Set
            Me.workplanID2__cField = value
            Me.RaisePropertyChanged("workplanID2__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 19 makes this the last element of the record. A member added after it must take Order
    ''' 20 or later to keep the existing sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property workplanID2__r() As workplan__c
        Get
            Return Me.workplanID2__rField
        End Get
        Set
            ' Assigning a workplan__c object here does not copy anything into workplanID2__c. A
            ' caller that needs both elements filled must set each one.
            Me.workplanID2__rField = value
            Me.RaisePropertyChanged("workplanID2__r")
        End Set
    End Property
End Class
