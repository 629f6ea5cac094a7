' Defines two XML-serializable Salesforce SOAP record types. Site describes a site with its admin
' and guest users, bandwidth and request-time counters, option flags and related child lists.
' SiteFeed is a feed entry whose Parent property refers back to a Site. Both inherit sObject and
' keep each value in a private backing field behind a public property, and every setter stores the
' value and then passes the property's own name to the inherited RaisePropertyChanged.
' XmlSerializer maps each property to an element in the sequence fixed by its Order value. Each
' Nullable value-type property is paired with an XmlIgnore'd Boolean Specified property, which
' decides whether that element is written at all.
Option Strict On
Option Explicit On



''' <summary>
''' Site declares no constructor, so XmlSerializer creates it through the implicit parameterless one
''' and then assigns properties one element at a time. The XmlType namespace has to match the
''' namespace of the incoming record elements for them to map onto this class. DebuggerStepThrough
''' makes the debugger step over these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Site
    Inherits sObject
    
    ''' <summary>
    ''' Admin holds the related User object and adminIdField holds its Id string. The two are stored
    ''' independently, so assigning one never updates the other, and code that changes AdminId must
    ''' set or clear Admin itself if both are sent.
    ''' </summary>
    Private adminField As User
    
    Private adminIdField As String
    
    Private analyticsTrackingCodeField As String
    
    ''' <summary>
    ''' The QueryResult fields hold related child record sets delivered together with the Site. They
    ''' stay Nothing unless the response contained that element, so readers must null-check before
    ''' walking them.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private clickjackProtectionLevelField As String
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' This field and the Boolean below form the pattern that every Nullable value field in both
    ''' classes follows. The Nullable carries the value, and the Boolean tells XmlSerializer whether
    ''' to emit the element. With the flag False the element is left out, whatever the Nullable
    ''' holds.
    ''' </summary>
    Private createdDateField As Global.System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' The bandwidth and request-time counters are plain Nullable(Of Integer) with no range check.
    ''' Any Integer, including a negative one, is stored and serialized as given, and nothing here
    ''' keeps a Used value at or below its Limit.
    ''' </summary>
    Private dailyBandwidthLimitField As Global.System.Nullable(Of Integer)
    
    Private dailyBandwidthLimitFieldSpecified As Boolean
    
    Private dailyBandwidthUsedField As Global.System.Nullable(Of Integer)
    
    Private dailyBandwidthUsedFieldSpecified As Boolean
    
    Private dailyRequestTimeLimitField As Global.System.Nullable(Of Integer)
    
    Private dailyRequestTimeLimitFieldSpecified As Boolean
    
    Private dailyRequestTimeUsedField As Global.System.Nullable(Of Integer)
    
    Private dailyRequestTimeUsedFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    Private guestUserField As User
    
    Private guestUserIdField As String
    
    Private historiesField As QueryResult
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As Global.System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private masterLabelField As String
    
    Private monthlyPageViewsEntitlementField As Global.System.Nullable(Of Integer)
    
    Private monthlyPageViewsEntitlementFieldSpecified As Boolean
    
    Private nameField As String
    
    ''' <summary>
    ''' Each option flag has three states before serialization: Nothing, True or False. Combined
    ''' with its Specified partner this gives the element omitted (flag False), written as xsi:nil
    ''' (flag True, value Nothing), or written as true or false.
    ''' </summary>
    Private optionsAllowHomePageField As Global.System.Nullable(Of Boolean)
    
    Private optionsAllowHomePageFieldSpecified As Boolean
    
    Private optionsAllowStandardAnswersPagesField As Global.System.Nullable(Of Boolean)
    
    Private optionsAllowStandardAnswersPagesFieldSpecified As Boolean
    
    Private optionsAllowStandardIdeasPagesField As Global.System.Nullable(Of Boolean)
    
    Private optionsAllowStandardIdeasPagesFieldSpecified As Boolean
    
    Private optionsAllowStandardLookupsField As Global.System.Nullable(Of Boolean)
    
    Private optionsAllowStandardLookupsFieldSpecified As Boolean
    
    Private optionsAllowStandardSearchField As Global.System.Nullable(Of Boolean)
    
    Private optionsAllowStandardSearchFieldSpecified As Boolean
    
    Private optionsEnableFeedsField As Global.System.Nullable(Of Boolean)
    
    Private optionsEnableFeedsFieldSpecified As Boolean
    
    ''' <summary>
    ''' SiteDomainPaths is the last child-record list of Site and follows the same rule as the other
    ''' QueryResult fields: Nothing means the element was absent.
    ''' </summary>
    Private siteDomainPathsField As QueryResult
    
    Private siteTypeField As String
    
    Private statusField As String
    
    Private subdomainField As String
    
    ''' <summary>
    ''' systemModstampField is the last Nullable(Of Date) in Site. Like CreatedDate and
    ''' LastModifiedDate it has its own Specified flag, and that flag must be maintained separately.
    ''' </summary>
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private urlPathPrefixField As String
    
    ''' <summary>
    ''' Order:=0 starts Site's element sequence. XmlSerializer writes these elements in ascending
    ''' Order, after the members inherited from sObject, and expects them in that order when
    ''' reading. Once any member carries Order, every serialized member of the type needs one, so a
    ''' new property must get an explicit number (37 follows the current last) rather than none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Admin() As User
        Get
            ' The getter returns the stored User reference itself, so a caller that changes the
            ' returned object's properties changes the object this Site refers to.
            Return Me.adminField
        End Get
        Set
            ' The value is stored before the notification is raised, so a listener that reads
            ' Admin during the notification sees the new value. There is no equality check, so
            ' assigning the same reference again still notifies.
            Me.adminField = value
            Me.RaisePropertyChanged("Admin")
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable:=true a Nothing string is written as an empty element marked xsi:nil instead
    ''' of being omitted. An xsi:nil element read back sets the property to Nothing, and an element
    ''' with no text gives an empty string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AdminId() As String
        Get
            Return Me.adminIdField
        End Get
        Set
            Me.adminIdField = value
            Me.RaisePropertyChanged("AdminId")
        End Set
    End Property
    
    ''' <summary>
    ''' AnalyticsTrackingCode is stored as opaque text: nothing here parses or validates it before
    ''' it is serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property AnalyticsTrackingCode() As String
        Get
            Return Me.analyticsTrackingCodeField
        End Get
        Set
            Me.analyticsTrackingCodeField = value
            Me.RaisePropertyChanged("AnalyticsTrackingCode")
        End Set
    End Property
    
    ''' <summary>
    ''' The element name comes from the property name, because no ElementName is given. Renaming
    ''' this property therefore renames the XML element and breaks the mapping of existing payloads.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    ''' <summary>
    ''' ClickjackProtectionLevel is a free string with no check against a fixed set of values;
    ''' whatever is assigned is sent unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ClickjackProtectionLevel() As String
        Get
            Return Me.clickjackProtectionLevelField
        End Get
        Set
            Me.clickjackProtectionLevelField = value
            Me.RaisePropertyChanged("ClickjackProtectionLevel")
        End Set
    End Property
    
    ''' <summary>
    ''' A QueryResult here is a nested object serialized as a child element. With IsNullable:=true,
    ''' Nothing produces an xsi:nil element rather than an empty record set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    ''' CreatedBy and CreatedById follow the same independence as Admin and AdminId: the object and
    ''' the Id string are kept in separate fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' Setting CreatedDate alone leaves CreatedDateSpecified False, so the element is not written.
    ''' Setting CreatedDateSpecified = True with CreatedDate still Nothing writes an xsi:nil
    ''' element. When reading, XmlSerializer sets the flag True whenever the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property CreatedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' The setter leaves createdDateFieldSpecified alone, so assigning a date never
            ' switches serialization on by itself.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML, while XmlSerializer still finds it through the name
    ''' pattern of member name plus Specified. Renaming either property breaks the pairing without
    ''' any error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            ' The flag raises its own notification under its own name, so a listener that watches
            ' only "CreatedDate" is not told when just the flag flips.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DailyBandwidthLimit is written only when DailyBandwidthLimitSpecified is True. A limit of 0
    ''' with the flag True is sent as 0, which differs from an omitted element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property DailyBandwidthLimit() As Global.System.Nullable(Of Integer)
        Get
            Return Me.dailyBandwidthLimitField
        End Get
        Set
            Me.dailyBandwidthLimitField = value
            Me.RaisePropertyChanged("DailyBandwidthLimit")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DailyBandwidthLimitSpecified() As Boolean
        Get
            Return Me.dailyBandwidthLimitFieldSpecified
        End Get
        Set
            Me.dailyBandwidthLimitFieldSpecified = value
            Me.RaisePropertyChanged("DailyBandwidthLimitSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DailyBandwidthUsed is stored without comparison to DailyBandwidthLimit. A used value above
    ''' the limit is kept and serialized as is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property DailyBandwidthUsed() As Global.System.Nullable(Of Integer)
        Get
            Return Me.dailyBandwidthUsedField
        End Get
        Set
            Me.dailyBandwidthUsedField = value
            Me.RaisePropertyChanged("DailyBandwidthUsed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DailyBandwidthUsedSpecified() As Boolean
        Get
            Return Me.dailyBandwidthUsedFieldSpecified
        End Get
        Set
            Me.dailyBandwidthUsedFieldSpecified = value
            Me.RaisePropertyChanged("DailyBandwidthUsedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DailyRequestTimeLimit follows the same Specified rule as the bandwidth limit. Its unit is
    ''' not fixed by this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property DailyRequestTimeLimit() As Global.System.Nullable(Of Integer)
        Get
            Return Me.dailyRequestTimeLimitField
        End Get
        Set
            Me.dailyRequestTimeLimitField = value
            Me.RaisePropertyChanged("DailyRequestTimeLimit")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DailyRequestTimeLimitSpecified() As Boolean
        Get
            Return Me.dailyRequestTimeLimitFieldSpecified
        End Get
        Set
            Me.dailyRequestTimeLimitFieldSpecified = value
            Me.RaisePropertyChanged("DailyRequestTimeLimitSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DailyRequestTimeUsed and its limit are independent fields, and no setter here adjusts one
    ''' when the other changes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property DailyRequestTimeUsed() As Global.System.Nullable(Of Integer)
        Get
            Return Me.dailyRequestTimeUsedField
        End Get
        Set
            Me.dailyRequestTimeUsedField = value
            Me.RaisePropertyChanged("DailyRequestTimeUsed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DailyRequestTimeUsedSpecified() As Boolean
        Get
            Return Me.dailyRequestTimeUsedFieldSpecified
        End Get
        Set
            Me.dailyRequestTimeUsedFieldSpecified = value
            Me.RaisePropertyChanged("DailyRequestTimeUsedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Description is nillable text. Nothing and an empty string serialize differently: Nothing
    ''' gives xsi:nil, while an empty string gives an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
    ''' Feeds holds related feed records as a QueryResult. SiteFeed below is the typed record whose
    ''' Parent points back to a Site.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property
    
    ''' <summary>
    ''' GuestUser and GuestUserId are stored separately, as with Admin, so code must keep them
    ''' consistent itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property GuestUser() As User
        Get
            Return Me.guestUserField
        End Get
        Set
            Me.guestUserField = value
            Me.RaisePropertyChanged("GuestUser")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property GuestUserId() As String
        Get
            Return Me.guestUserIdField
        End Get
        Set
            Me.guestUserIdField = value
            Me.RaisePropertyChanged("GuestUserId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    ''' LastModifiedDate needs LastModifiedDateSpecified set to True to be serialized, just as
    ''' CreatedDate does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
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
    ''' MasterLabel and Name are two separate strings, and setting one never fills in the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            Me.masterLabelField = value
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property
    
    ''' <summary>
    ''' MonthlyPageViewsEntitlement uses the Nullable-plus-Specified pair, so Nothing with the flag
    ''' False means the element is absent, not zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property MonthlyPageViewsEntitlement() As Global.System.Nullable(Of Integer)
        Get
            Return Me.monthlyPageViewsEntitlementField
        End Get
        Set
            Me.monthlyPageViewsEntitlementField = value
            Me.RaisePropertyChanged("MonthlyPageViewsEntitlement")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MonthlyPageViewsEntitlementSpecified() As Boolean
        Get
            Return Me.monthlyPageViewsEntitlementFieldSpecified
        End Get
        Set
            Me.monthlyPageViewsEntitlementFieldSpecified = value
            Me.RaisePropertyChanged("MonthlyPageViewsEntitlementSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: OptionsAllowHomePage = False with OptionsAllowHomePageSpecified = False sends
    ''' nothing. With the flag True it sends false. With the value Nothing and the flag True it
    ''' sends xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property OptionsAllowHomePage() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.optionsAllowHomePageField
        End Get
        Set
            Me.optionsAllowHomePageField = value
            Me.RaisePropertyChanged("OptionsAllowHomePage")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptionsAllowHomePageSpecified() As Boolean
        Get
            Return Me.optionsAllowHomePageFieldSpecified
        End Get
        Set
            Me.optionsAllowHomePageFieldSpecified = value
            Me.RaisePropertyChanged("OptionsAllowHomePageSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The four OptionsAllowStandard properties each need their own Specified flag. Setting one
    ''' flag does not affect the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property OptionsAllowStandardAnswersPages() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.optionsAllowStandardAnswersPagesField
        End Get
        Set
            Me.optionsAllowStandardAnswersPagesField = value
            Me.RaisePropertyChanged("OptionsAllowStandardAnswersPages")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptionsAllowStandardAnswersPagesSpecified() As Boolean
        Get
            Return Me.optionsAllowStandardAnswersPagesFieldSpecified
        End Get
        Set
            Me.optionsAllowStandardAnswersPagesFieldSpecified = value
            Me.RaisePropertyChanged("OptionsAllowStandardAnswersPagesSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property OptionsAllowStandardIdeasPages() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.optionsAllowStandardIdeasPagesField
        End Get
        Set
            Me.optionsAllowStandardIdeasPagesField = value
            Me.RaisePropertyChanged("OptionsAllowStandardIdeasPages")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptionsAllowStandardIdeasPagesSpecified() As Boolean
        Get
            Return Me.optionsAllowStandardIdeasPagesFieldSpecified
        End Get
        Set
            Me.optionsAllowStandardIdeasPagesFieldSpecified = value
            Me.RaisePropertyChanged("OptionsAllowStandardIdeasPagesSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property OptionsAllowStandardLookups() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.optionsAllowStandardLookupsField
        End Get
        Set
            Me.optionsAllowStandardLookupsField = value
            Me.RaisePropertyChanged("OptionsAllowStandardLookups")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptionsAllowStandardLookupsSpecified() As Boolean
        Get
            Return Me.optionsAllowStandardLookupsFieldSpecified
        End Get
        Set
            Me.optionsAllowStandardLookupsFieldSpecified = value
            Me.RaisePropertyChanged("OptionsAllowStandardLookupsSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property OptionsAllowStandardSearch() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.optionsAllowStandardSearchField
        End Get
        Set
            Me.optionsAllowStandardSearchField = value
            Me.RaisePropertyChanged("OptionsAllowStandardSearch")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptionsAllowStandardSearchSpecified() As Boolean
        Get
            Return Me.optionsAllowStandardSearchFieldSpecified
        End Get
        Set
            Me.optionsAllowStandardSearchFieldSpecified = value
            Me.RaisePropertyChanged("OptionsAllowStandardSearchSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' OptionsEnableFeeds is the last Boolean option of Site and the last member in the Specified
    ''' pattern before the string and QueryResult members that follow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property OptionsEnableFeeds() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.optionsEnableFeedsField
        End Get
        Set
            Me.optionsEnableFeedsField = value
            Me.RaisePropertyChanged("OptionsEnableFeeds")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptionsEnableFeedsSpecified() As Boolean
        Get
            Return Me.optionsEnableFeedsFieldSpecified
        End Get
        Set
            Me.optionsEnableFeedsFieldSpecified = value
            Me.RaisePropertyChanged("OptionsEnableFeedsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' SiteDomainPaths is a child record set serialized as a nested element. A Nothing value with
    ''' IsNullable:=true produces xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property SiteDomainPaths() As QueryResult
        Get
            Return Me.siteDomainPathsField
        End Get
        Set
            Me.siteDomainPathsField = value
            Me.RaisePropertyChanged("SiteDomainPaths")
        End Set
    End Property
    
    ''' <summary>
    ''' SiteType, Status and Subdomain are unvalidated strings passed through exactly as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property SiteType() As String
        Get
            Return Me.siteTypeField
        End Get
        Set
            Me.siteTypeField = value
            Me.RaisePropertyChanged("SiteType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property Subdomain() As String
        Get
            Return Me.subdomainField
        End Get
        Set
            Me.subdomainField = value
            Me.RaisePropertyChanged("Subdomain")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp follows the same Specified rule as the other dates, so a value read from a
    ''' response keeps its flag True and is written again if the object is serialized back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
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
    ''' Order:=36 closes Site's sequence, giving 37 element positions from 0 to 36. A new member
    ''' inserted in the middle would need every later Order value shifted to keep the expected
    ''' element order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property UrlPathPrefix() As String
        Get
            Return Me.urlPathPrefixField
        End Get
        Set
            Me.urlPathPrefixField = value
            Me.RaisePropertyChanged("UrlPathPrefix")
        End Set
    End Property
End Class

''' <summary>
''' SiteFeed uses the same field, property and Specified layout as Site. Its Parent property is
''' typed as Site, which is the one link between the two classes shown. CreatedBy and InsertedBy are
''' typed Name rather than User.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class SiteFeed
    Inherits sObject
    
    ''' <summary>
    ''' bodyField holds the feed text. Like the other strings it carries no length or format check.
    ''' </summary>
    Private bodyField As String
    
    Private commentCountField As Global.System.Nullable(Of Integer)
    
    Private commentCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' contentDataField is a raw byte array, and the property returns and stores this same array
    ''' reference.
    ''' </summary>
    Private contentDataField() As Byte
    
    Private contentDescriptionField As String
    
    Private contentFileNameField As String
    
    Private contentSizeField As Global.System.Nullable(Of Integer)
    
    Private contentSizeFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    ''' <summary>
    ''' createdByField and insertedByField hold Name objects, which differ from the User objects
    ''' used for Site's creator. They are stored independently of their Id strings.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As Global.System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedCommentsField As QueryResult
    
    Private feedLikesField As QueryResult
    
    Private feedTrackedChangesField As QueryResult
    
    Private insertedByField As Name
    
    Private insertedByIdField As String
    
    Private isDeletedField As Global.System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedDateField As Global.System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private likeCountField As Global.System.Nullable(Of Integer)
    
    Private likeCountFieldSpecified As Boolean
    
    Private linkUrlField As String
    
    ''' <summary>
    ''' parentField types the owning record as Site, so deserializing a Parent element builds a full
    ''' Site object, with its own Specified flags, nested inside this feed item.
    ''' </summary>
    Private parentField As Site
    
    Private parentIdField As String
    
    Private relatedRecordIdField As String
    
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    Private typeField As String
    
    ''' <summary>
    ''' Order restarts at 0 for SiteFeed, because the sequence is counted per type. SiteFeed's
    ''' elements run from 0 to 24.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CommentCount() As Global.System.Nullable(Of Integer)
        Get
            ' CommentCount is a stored number only. It is not derived from FeedComments, so the
            ' two can disagree.
            Return Me.commentCountField
        End Get
        Set
            Me.commentCountField = value
            Me.RaisePropertyChanged("CommentCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set
            Me.commentCountFieldSpecified = value
            Me.RaisePropertyChanged("CommentCountSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "base64Binary" makes XmlSerializer encode the bytes as base64 text. For example, 3
    ''' bytes become 4 characters, and 4 bytes become 8 characters ending in "==". Nothing gives
    ''' xsi:nil, and an empty array gives an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
    Public Property ContentData() As Byte()
        Get
            ' The getter returns the stored array itself, so changing bytes in the returned array
            ' changes this feed's content without raising a notification.
            Return Me.contentDataField
        End Get
        Set
            Me.contentDataField = value
            Me.RaisePropertyChanged("ContentData")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ContentDescription() As String
        Get
            Return Me.contentDescriptionField
        End Get
        Set
            Me.contentDescriptionField = value
            Me.RaisePropertyChanged("ContentDescription")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ContentFileName() As String
        Get
            Return Me.contentFileNameField
        End Get
        Set
            Me.contentFileNameField = value
            Me.RaisePropertyChanged("ContentFileName")
        End Set
    End Property
    
    ''' <summary>
    ''' ContentSize is kept separately from ContentData. Nothing here sets it from the array length,
    ''' so callers that need them to agree must assign both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ContentSize() As Global.System.Nullable(Of Integer)
        Get
            Return Me.contentSizeField
        End Get
        Set
            Me.contentSizeField = value
            Me.RaisePropertyChanged("ContentSize")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ContentSizeSpecified() As Boolean
        Get
            Return Me.contentSizeFieldSpecified
        End Get
        Set
            Me.contentSizeFieldSpecified = value
            Me.RaisePropertyChanged("ContentSizeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
            Me.RaisePropertyChanged("ContentType")
        End Set
    End Property
    
    ''' <summary>
    ''' CreatedBy holds a Name object. Assigning it does not update CreatedById, and the reverse is
    ''' also true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property CreatedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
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
    ''' FeedComments, FeedLikes and FeedTrackedChanges are child record sets. Each stays Nothing
    ''' when its element was missing from the response.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property FeedComments() As QueryResult
        Get
            Return Me.feedCommentsField
        End Get
        Set
            Me.feedCommentsField = value
            Me.RaisePropertyChanged("FeedComments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property FeedLikes() As QueryResult
        Get
            Return Me.feedLikesField
        End Get
        Set
            Me.feedLikesField = value
            Me.RaisePropertyChanged("FeedLikes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property FeedTrackedChanges() As QueryResult
        Get
            Return Me.feedTrackedChangesField
        End Get
        Set
            Me.feedTrackedChangesField = value
            Me.RaisePropertyChanged("FeedTrackedChanges")
        End Set
    End Property
    
    ''' <summary>
    ''' InsertedBy and InsertedById follow the same object-and-Id split as CreatedBy and
    ''' CreatedById.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property InsertedBy() As Name
        Get
            Return Me.insertedByField
        End Get
        Set
            Me.insertedByField = value
            Me.RaisePropertyChanged("InsertedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property InsertedById() As String
        Get
            Return Me.insertedByIdField
        End Get
        Set
            Me.insertedByIdField = value
            Me.RaisePropertyChanged("InsertedById")
        End Set
    End Property
    
    ''' <summary>
    ''' IsDeleted is a three-state Nullable(Of Boolean). It is written only when IsDeletedSpecified
    ''' is True, so a False value with the flag unset never reaches the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property IsDeleted() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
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
    ''' LikeCount is stored on its own and is not computed from FeedLikes, so the count and the list
    ''' can disagree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property LikeCount() As Global.System.Nullable(Of Integer)
        Get
            Return Me.likeCountField
        End Get
        Set
            Me.likeCountField = value
            Me.RaisePropertyChanged("LikeCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LikeCountSpecified() As Boolean
        Get
            Return Me.likeCountFieldSpecified
        End Get
        Set
            Me.likeCountFieldSpecified = value
            Me.RaisePropertyChanged("LikeCountSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property LinkUrl() As String
        Get
            Return Me.linkUrlField
        End Get
        Set
            Me.linkUrlField = value
            Me.RaisePropertyChanged("LinkUrl")
        End Set
    End Property
    
    ''' <summary>
    ''' Parent refers to a full Site object, while ParentId below holds only its Id. Setting one
    ''' leaves the other as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Parent() As Site
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    ''' <summary>
    ''' RelatedRecordId is a plain Id string with no accompanying object property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property RelatedRecordId() As String
        Get
            Return Me.relatedRecordIdField
        End Get
        Set
            Me.relatedRecordIdField = value
            Me.RaisePropertyChanged("RelatedRecordId")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp here behaves like Site's: the value and its Specified flag are set separately
    ''' and serialized only when the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property
    
    ''' <summary>
    ''' A property named Type is legal in Visual Basic here, and its element is named "Type" after
    ''' the property. Order:=24 closes SiteFeed's 25-element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class
