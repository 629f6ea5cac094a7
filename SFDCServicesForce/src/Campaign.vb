' Holds one campaign record as a data object that XmlSerializer maps to and from the XML type
' Campaign in the urn:sobject.enterprise.soap.sforce.com namespace, building on the base sObject.
' Each private field backs one public property. The getter returns the field, and the setter
' stores the value and then calls the inherited RaisePropertyChanged with the property's own name
' as a string literal. Value-typed data is held as Nullable and paired with a Boolean XxxSpecified
' property that the serializer checks to decide whether the element is written at all. Related
' records are held as User, Campaign or QueryResult references. The XML elements follow the Order
' values 0 through 52 on the data properties, which run in alphabetical order of property name.
Option Strict On
Option Explicit On



<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Campaign
    Inherits sObject
    
    ''' <summary>
    ''' Stays Nothing until a setter or the deserializer assigns it, like every QueryResult field
    ''' here; nothing in this class fills it.
    ''' </summary>
    Private activityHistoriesField As QueryResult
    
    ''' <summary>
    ''' The amount and its flag are two separate fields, and assigning one never changes the other.
    ''' A caller who sets the amount must also turn on ActualCostSpecified for the amount to be
    ''' sent.
    ''' </summary>
    Private actualCostField As System.Nullable(Of Double)
    
    ''' <summary>
    ''' Defaults to False, so a newly constructed Campaign writes no ActualCost element until this
    ''' flag is set.
    ''' </summary>
    Private actualCostFieldSpecified As Boolean
    
    Private amountAllOpportunitiesField As System.Nullable(Of Double)
    
    Private amountAllOpportunitiesFieldSpecified As Boolean
    
    Private amountWonOpportunitiesField As System.Nullable(Of Double)
    
    Private amountWonOpportunitiesFieldSpecified As Boolean
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private budgetedCostField As System.Nullable(Of Double)
    
    Private budgetedCostFieldSpecified As Boolean
    
    ''' <summary>
    ''' This and the other Id strings (createdByIdField, lastModifiedByIdField, ownerIdField,
    ''' parentIdField) are plain strings. The class neither checks their format nor keeps them in
    ''' step with the matching object fields.
    ''' </summary>
    Private campaignMemberRecordTypeIdField As String
    
    Private campaignMembersField As QueryResult
    
    Private childCampaignsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Holds the related User object separately from createdByIdField; setting one leaves the other
    ''' unchanged.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private endDateField As System.Nullable(Of Date)
    
    Private endDateFieldSpecified As Boolean
    
    Private eventsField As QueryResult
    
    Private expectedResponseField As System.Nullable(Of Double)
    
    Private expectedResponseFieldSpecified As Boolean
    
    Private expectedRevenueField As System.Nullable(Of Double)
    
    Private expectedRevenueFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastActivityDateField As System.Nullable(Of Date)
    
    Private lastActivityDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private leadsField As QueryResult
    
    Private nameField As String
    
    Private numberOfContactsField As System.Nullable(Of Integer)
    
    Private numberOfContactsFieldSpecified As Boolean
    
    Private numberOfConvertedLeadsField As System.Nullable(Of Integer)
    
    Private numberOfConvertedLeadsFieldSpecified As Boolean
    
    Private numberOfLeadsField As System.Nullable(Of Integer)
    
    Private numberOfLeadsFieldSpecified As Boolean
    
    Private numberOfOpportunitiesField As System.Nullable(Of Integer)
    
    Private numberOfOpportunitiesFieldSpecified As Boolean
    
    Private numberOfResponsesField As System.Nullable(Of Integer)
    
    Private numberOfResponsesFieldSpecified As Boolean
    
    Private numberOfWonOpportunitiesField As System.Nullable(Of Integer)
    
    Private numberOfWonOpportunitiesFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed as Nullable(Of Double), unlike the Integer counters above it, so NumberSent can carry
    ''' a fractional value.
    ''' </summary>
    Private numberSentField As System.Nullable(Of Double)
    
    Private numberSentFieldSpecified As Boolean
    
    Private openActivitiesField As QueryResult
    
    Private opportunitiesField As QueryResult
    
    Private ownerField As User
    
    Private ownerIdField As String
    
    ''' <summary>
    ''' Has the same type as the enclosing class, so a Campaign can nest another Campaign through
    ''' Parent, and that one can nest its own Parent, to any depth.
    ''' </summary>
    Private parentField As Campaign
    
    Private parentIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private sharesField As QueryResult
    
    Private startDateField As System.Nullable(Of Date)
    
    Private startDateFieldSpecified As Boolean
    
    Private statusField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private tasksField As QueryResult
    
    Private typeField As String
    
    ''' <summary>
    ''' Being a reference type, this field has no Specified companion; a Nothing value is still
    ''' written, as a nil element.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' Order 0 puts this element first among the class's own elements. IsNullable:=true means a
    ''' Nothing value is written as an element marked xsi:nil="true" rather than left out. That
    ''' holds for every reference-typed property here, since none of them has a Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            ' Returns the stored reference itself, so changes a caller makes to the returned
            ' QueryResult act on the object this Campaign holds, without any call to
            ' RaisePropertyChanged.
            Return Me.activityHistoriesField
        End Get
        Set
            ' The field is assigned before RaisePropertyChanged is called, so anything reacting to
            ' that call and reading the property sees the new value.
            Me.activityHistoriesField = value
            ' The name is passed as a literal. Renaming the property without editing this string
            ' leaves the call reporting the old name, and the same pairing of literal and property
            ' name recurs in every setter below.
            Me.RaisePropertyChanged("ActivityHistories")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized only when ActualCostSpecified is True. For example, ActualCost = 1500.0 with the
    ''' flag False writes no ActualCost element; with the flag True it writes
    ''' &lt;ActualCost&gt;1500&lt;/ActualCost&gt;. With the flag True and ActualCost = Nothing, a
    ''' nil element is written because of IsNullable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ActualCost() As System.Nullable(Of Double)
        Get
            ' Returns the Nullable as stored. HasValue is False when nothing was assigned or the
            ' XML element was nil, so callers should test it before reading Value.
            Return Me.actualCostField
        End Get
        Set
            ' Storing a value does not set ActualCostSpecified, and storing Nothing does not clear
            ' it.
            Me.actualCostField = value
            ' No setter in this class compares old and new values, so assigning the same value
            ' again still calls RaisePropertyChanged.
            Me.RaisePropertyChanged("ActualCost")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by the
    ''' Name-plus-Specified naming rule to decide whether ActualCost is written, and sets it to True
    ''' while deserializing when an ActualCost element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActualCostSpecified() As Boolean
        Get
            Return Me.actualCostFieldSpecified
        End Get
        Set
            Me.actualCostFieldSpecified = value
            ' The flag's change is reported under its own name, separate from the one for
            ' ActualCost, so switching inclusion on or off makes a call even when the value stays
            ' the same.
            Me.RaisePropertyChanged("ActualCostSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The Specified properties carry XmlIgnore and no Order, which is why the data properties
    ''' number 1, 2, 3 without gaps for the flags.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property AmountAllOpportunities() As System.Nullable(Of Double)
        Get
            Return Me.amountAllOpportunitiesField
        End Get
        Set
            Me.amountAllOpportunitiesField = value
            Me.RaisePropertyChanged("AmountAllOpportunities")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AmountAllOpportunitiesSpecified() As Boolean
        Get
            Return Me.amountAllOpportunitiesFieldSpecified
        End Get
        Set
            Me.amountAllOpportunitiesFieldSpecified = value
            Me.RaisePropertyChanged("AmountAllOpportunitiesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of AmountAllOpportunities: the class does not check that the won amount is at
    ''' most the overall amount, and it keeps whatever values are assigned or received.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property AmountWonOpportunities() As System.Nullable(Of Double)
        Get
            Return Me.amountWonOpportunitiesField
        End Get
        Set
            Me.amountWonOpportunitiesField = value
            Me.RaisePropertyChanged("AmountWonOpportunities")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AmountWonOpportunitiesSpecified() As Boolean
        Get
            Return Me.amountWonOpportunitiesFieldSpecified
        End Get
        Set
            Me.amountWonOpportunitiesFieldSpecified = value
            Me.RaisePropertyChanged("AmountWonOpportunitiesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' On deserialization a new QueryResult is built from the nested element. On serialization a
    ''' Nothing value still produces a nil element at Order 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same value-plus-flag pair as ActualCost. To send a budget of 2000.0, a caller sets
    ''' BudgetedCost = 2000.0 and BudgetedCostSpecified = True, in either order, since neither
    ''' setter depends on the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property BudgetedCost() As System.Nullable(Of Double)
        Get
            Return Me.budgetedCostField
        End Get
        Set
            Me.budgetedCostField = value
            Me.RaisePropertyChanged("BudgetedCost")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BudgetedCostSpecified() As Boolean
        Get
            Return Me.budgetedCostFieldSpecified
        End Get
        Set
            Me.budgetedCostFieldSpecified = value
            Me.RaisePropertyChanged("BudgetedCostSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and sent exactly as given, with no check that the string has the form of an Id.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CampaignMemberRecordTypeId() As String
        Get
            Return Me.campaignMemberRecordTypeIdField
        End Get
        Set
            Me.campaignMemberRecordTypeIdField = value
            Me.RaisePropertyChanged("CampaignMemberRecordTypeId")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the nested member records as delivered. Counters such as NumberOfContacts and
    ''' NumberOfLeads are separate fields and are not computed from it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property CampaignMembers() As QueryResult
        Get
            Return Me.campaignMembersField
        End Get
        Set
            Me.campaignMembersField = value
            Me.RaisePropertyChanged("CampaignMembers")
        End Set
    End Property
    
    ''' <summary>
    ''' Related campaigns are held here as a QueryResult, while Parent holds a single Campaign
    ''' object. The class keeps no link between the two sides.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property ChildCampaigns() As QueryResult
        Get
            Return Me.childCampaignsField
        End Get
        Set
            Me.childCampaignsField = value
            Me.RaisePropertyChanged("ChildCampaigns")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' Serialized as a nested User element at Order 11, directly ahead of CreatedById at Order 12.
    ''' Both can appear together, and neither is derived from the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' No DataType is given, so the full date and time are written. EndDate, LastActivityDate and
    ''' StartDate differ because they are declared as date only.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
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
    ''' String properties have no Specified flag. A Nothing description is sent as a nil element,
    ''' while any other string, empty or not, is sent as element content.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" makes the serializer write only the calendar date. Any time of day in the
    ''' stored Date is dropped on the way out and comes back as midnight on the way in.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=15)>  _
    Public Property EndDate() As System.Nullable(Of Date)
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("EndDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for EndDate to be written, even when EndDate holds a value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndDateSpecified() As Boolean
        Get
            Return Me.endDateFieldSpecified
        End Get
        Set
            Me.endDateFieldSpecified = value
            Me.RaisePropertyChanged("EndDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
            Me.RaisePropertyChanged("Events")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a Double with no range check; negative or very large values are kept and written
    ''' as they are.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property ExpectedResponse() As System.Nullable(Of Double)
        Get
            Return Me.expectedResponseField
        End Get
        Set
            Me.expectedResponseField = value
            Me.RaisePropertyChanged("ExpectedResponse")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpectedResponseSpecified() As Boolean
        Get
            Return Me.expectedResponseFieldSpecified
        End Get
        Set
            Me.expectedResponseFieldSpecified = value
            Me.RaisePropertyChanged("ExpectedResponseSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xs:double, so special values such as NaN or infinity go out in the serializer's
    ''' text forms instead of being rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property ExpectedRevenue() As System.Nullable(Of Double)
        Get
            Return Me.expectedRevenueField
        End Get
        Set
            Me.expectedRevenueField = value
            Me.RaisePropertyChanged("ExpectedRevenue")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpectedRevenueSpecified() As Boolean
        Get
            Return Me.expectedRevenueFieldSpecified
        End Get
        Set
            Me.expectedRevenueFieldSpecified = value
            Me.RaisePropertyChanged("ExpectedRevenueSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    ''' Has three outcomes on output. True or False is written as true or false when
    ''' IsActiveSpecified is set. Nothing with the flag set is written as nil. With the flag unset,
    ''' the element is omitted whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            Me.isActiveFieldSpecified = value
            Me.RaisePropertyChanged("IsActiveSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same three outcomes as IsActive. The class only carries the flag and does
    ''' nothing else with records marked deleted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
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
    
    ''' <summary>
    ''' Also date only, whereas LastModifiedDate, LastReferencedDate, LastViewedDate and
    ''' SystemModstamp below keep the full date and time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=23)>  _
    Public Property LastActivityDate() As System.Nullable(Of Date)
        Get
            Return Me.lastActivityDateField
        End Get
        Set
            Me.lastActivityDateField = value
            Me.RaisePropertyChanged("LastActivityDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastActivityDateSpecified() As Boolean
        Get
            Return Me.lastActivityDateFieldSpecified
        End Get
        Set
            Me.lastActivityDateFieldSpecified = value
            Me.RaisePropertyChanged("LastActivityDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
            Me.RaisePropertyChanged("LastReferencedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set
            Me.lastReferencedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastReferencedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept apart from LastReferencedDate. The class sets neither of them itself, so both hold only
    ''' what was assigned or read from XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
            Me.RaisePropertyChanged("LastViewedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set
            Me.lastViewedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastViewedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property Leads() As QueryResult
        Get
            Return Me.leadsField
        End Get
        Set
            Me.leadsField = value
            Me.RaisePropertyChanged("Leads")
        End Set
    End Property
    
    ''' <summary>
    ''' The name is a plain string, with no length or emptiness rule applied here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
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
    ''' Counters are Nullable(Of Integer), so an incoming value outside the Int32 range makes
    ''' deserialization fail rather than being clipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property NumberOfContacts() As System.Nullable(Of Integer)
        Get
            Return Me.numberOfContactsField
        End Get
        Set
            Me.numberOfContactsField = value
            Me.RaisePropertyChanged("NumberOfContacts")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberOfContactsSpecified() As Boolean
        Get
            Return Me.numberOfContactsFieldSpecified
        End Get
        Set
            Me.numberOfContactsFieldSpecified = value
            Me.RaisePropertyChanged("NumberOfContactsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Not tied to NumberOfLeads; the class does not require the converted count to be at most the
    ''' total.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property NumberOfConvertedLeads() As System.Nullable(Of Integer)
        Get
            Return Me.numberOfConvertedLeadsField
        End Get
        Set
            Me.numberOfConvertedLeadsField = value
            Me.RaisePropertyChanged("NumberOfConvertedLeads")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberOfConvertedLeadsSpecified() As Boolean
        Get
            Return Me.numberOfConvertedLeadsFieldSpecified
        End Get
        Set
            Me.numberOfConvertedLeadsFieldSpecified = value
            Me.RaisePropertyChanged("NumberOfConvertedLeadsSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property NumberOfLeads() As System.Nullable(Of Integer)
        Get
            Return Me.numberOfLeadsField
        End Get
        Set
            Me.numberOfLeadsField = value
            Me.RaisePropertyChanged("NumberOfLeads")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberOfLeadsSpecified() As Boolean
        Get
            Return Me.numberOfLeadsFieldSpecified
        End Get
        Set
            Me.numberOfLeadsFieldSpecified = value
            Me.RaisePropertyChanged("NumberOfLeadsSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property NumberOfOpportunities() As System.Nullable(Of Integer)
        Get
            Return Me.numberOfOpportunitiesField
        End Get
        Set
            Me.numberOfOpportunitiesField = value
            Me.RaisePropertyChanged("NumberOfOpportunities")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberOfOpportunitiesSpecified() As Boolean
        Get
            Return Me.numberOfOpportunitiesFieldSpecified
        End Get
        Set
            Me.numberOfOpportunitiesFieldSpecified = value
            Me.RaisePropertyChanged("NumberOfOpportunitiesSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property NumberOfResponses() As System.Nullable(Of Integer)
        Get
            Return Me.numberOfResponsesField
        End Get
        Set
            Me.numberOfResponsesField = value
            Me.RaisePropertyChanged("NumberOfResponses")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberOfResponsesSpecified() As Boolean
        Get
            Return Me.numberOfResponsesFieldSpecified
        End Get
        Set
            Me.numberOfResponsesFieldSpecified = value
            Me.RaisePropertyChanged("NumberOfResponsesSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property NumberOfWonOpportunities() As System.Nullable(Of Integer)
        Get
            Return Me.numberOfWonOpportunitiesField
        End Get
        Set
            Me.numberOfWonOpportunitiesField = value
            Me.RaisePropertyChanged("NumberOfWonOpportunities")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberOfWonOpportunitiesSpecified() As Boolean
        Get
            Return Me.numberOfWonOpportunitiesFieldSpecified
        End Get
        Set
            Me.numberOfWonOpportunitiesFieldSpecified = value
            Me.RaisePropertyChanged("NumberOfWonOpportunitiesSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property NumberSent() As System.Nullable(Of Double)
        Get
            Return Me.numberSentField
        End Get
        Set
            Me.numberSentField = value
            Me.RaisePropertyChanged("NumberSent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberSentSpecified() As Boolean
        Get
            Return Me.numberSentFieldSpecified
        End Get
        Set
            Me.numberSentFieldSpecified = value
            Me.RaisePropertyChanged("NumberSentSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
            Me.RaisePropertyChanged("OpenActivities")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property Opportunities() As QueryResult
        Get
            Return Me.opportunitiesField
        End Get
        Set
            Me.opportunitiesField = value
            Me.RaisePropertyChanged("Opportunities")
        End Set
    End Property
    
    ''' <summary>
    ''' Owner and OwnerId are stored independently. Assigning a User here leaves OwnerId as it was,
    ''' so a caller changing owners keeps the two in step itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialization follows Parent recursively, so the chain must end with a Campaign whose Parent
    ''' is Nothing. A campaign that is its own ancestor makes XmlSerializer throw when it detects
    ''' the circular reference.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property Parent() As Campaign
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property Shares() As QueryResult
        Get
            Return Me.sharesField
        End Get
        Set
            Me.sharesField = value
            Me.RaisePropertyChanged("Shares")
        End Set
    End Property
    
    ''' <summary>
    ''' Date only, like EndDate. The class does not check that StartDate comes before EndDate, and
    ''' either may be set without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=47)>  _
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("StartDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartDateSpecified() As Boolean
        Get
            Return Me.startDateFieldSpecified
        End Get
        Set
            Me.startDateFieldSpecified = value
            Me.RaisePropertyChanged("StartDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Any string is accepted, because the class keeps no list of allowed status values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    ''' <summary>
    ''' Written with the full date and time only when SystemModstampSpecified is True, which the
    ''' serializer sets after reading a SystemModstamp element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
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
    ''' Order 50 places Tasks after SystemModstamp and before Type, keeping the alphabetical
    ''' sequence. Inserting a new property in that sequence means renumbering every later Order
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property Tasks() As QueryResult
        Get
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
            Me.RaisePropertyChanged("Tasks")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and sent unchanged with no list of allowed values, in the same way as Status.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
    
    ''' <summary>
    ''' The last element, at Order 52; a property added after it would take Order 53.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
End Class
