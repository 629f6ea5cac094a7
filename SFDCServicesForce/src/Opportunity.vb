' Holds one opportunity record as typed properties that XmlSerializer maps to elements in the
' namespace named on the class. Elements are written in the fixed sequence set by each Order
' value. Every public property wraps a private field: the getter returns the field, and the setter
' stores the value and then calls the inherited RaisePropertyChanged with the property's own name.
' Each value-type field is Nullable and has a Boolean companion ending in Specified, which the
' serializer checks to decide whether the element is written at all. Related records appear either
' as a single typed object beside a plain Id string, or as a QueryResult for child collections.
Option Strict On
Option Explicit On

Imports System


''' <summary>
''' XmlType ties the type to the urn namespace shown, and the serializer uses it when matching
''' elements. Serializable lets runtime serialization copy every private field, including the
''' Specified flags. DebuggerStepThrough makes step-into skip these accessors, and DesignerCategory
''' makes the class open as code rather than in a designer.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Opportunity
    Inherits sObject
    
    ''' <summary>
    ''' The object and its Id string are separate fields, and nothing here keeps them consistent.
    ''' The same pairing holds for Account, Campaign, CreatedBy, LastModifiedBy, Owner and
    ''' Pricebook2, so a caller that changes one half decides whether to change the other.
    ''' </summary>
    Private accountField As Account
    
    Private accountIdField As String
    
    ''' <summary>
    ''' QueryResult fields hold child collections. None is created here, so each stays Nothing until
    ''' it is assigned or read from XML.
    ''' </summary>
    Private accountPartnersField As QueryResult
    
    Private activityHistoriesField As QueryResult
    
    ''' <summary>
    ''' Nullable so that an unset amount is Nothing rather than 0.0. Whether the element is sent
    ''' depends on amountFieldSpecified, not on HasValue.
    ''' </summary>
    Private amountField As System.Nullable(Of Double)
    
    ''' <summary>
    ''' Starts False, like every Boolean field, so a fresh instance writes none of the fifteen
    ''' Specified-guarded elements until the matching flag is set.
    ''' </summary>
    Private amountFieldSpecified As Boolean
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private campaignField As Campaign
    
    Private campaignIdField As String
    
    ''' <summary>
    ''' Kept as a full Date in memory, but the CloseDate attribute sends only its calendar part.
    ''' </summary>
    Private closeDateField As System.Nullable(Of Date)
    
    Private closeDateFieldSpecified As Boolean
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private eventsField As QueryResult
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    Private fiscalField As String
    
    ''' <summary>
    ''' The quarter and year are Nullable(Of Integer), while fiscalField is a plain string. No code
    ''' here derives one from the others, so the three are set independently.
    ''' </summary>
    Private fiscalQuarterField As System.Nullable(Of Integer)
    
    Private fiscalQuarterFieldSpecified As Boolean
    
    Private fiscalYearField As System.Nullable(Of Integer)
    
    Private fiscalYearFieldSpecified As Boolean
    
    Private forecastCategoryField As String
    
    Private forecastCategoryNameField As String
    
    ''' <summary>
    ''' A Nullable(Of Boolean) gives three in-memory states, Nothing, True and False, and its
    ''' Specified flag adds a fourth outcome on output: omitted.
    ''' </summary>
    Private hasOpportunityLineItemField As System.Nullable(Of Boolean)
    
    Private hasOpportunityLineItemFieldSpecified As Boolean
    
    Private historiesField As QueryResult
    
    Private isClosedField As System.Nullable(Of Boolean)
    
    Private isClosedFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isWonField As System.Nullable(Of Boolean)
    
    Private isWonFieldSpecified As Boolean
    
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
    
    Private leadSourceField As String
    
    ''' <summary>
    ''' Like every String field, this has no Specified companion. It relies on IsNullable instead,
    ''' so a Nothing value is written as a nil element rather than left out.
    ''' </summary>
    Private nameField As String
    
    Private nextStepField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private openActivitiesField As QueryResult
    
    Private opportunityCompetitorsField As QueryResult
    
    Private opportunityContactRolesField As QueryResult
    
    Private opportunityHistoriesField As QueryResult
    
    Private opportunityLineItemsField As QueryResult
    
    Private opportunityPartnersFromField As QueryResult
    
    Private ownerField As User
    
    Private ownerIdField As String
    
    Private partnersField As QueryResult
    
    Private pricebook2Field As Pricebook2
    
    Private pricebook2IdField As String
    
    Private probabilityField As System.Nullable(Of Double)
    
    Private probabilityFieldSpecified As Boolean
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private sharesField As QueryResult
    
    Private stageNameField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private tasksField As QueryResult
    
    Private typeField As String
    
    ''' <summary>
    ''' A single related object with no Id companion, unlike the six object and Id pairs.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0, IsNullable:=true)>  _
    Public Property Account() As Account
        Get
            Return Me.accountField
        End Get
        Set
            ' value is the implicit Set parameter. The field is written before the notification,
            ' so anything RaisePropertyChanged triggers that reads Account already sees the new
            ' object.
            Me.accountField = value
            ' Called on every assignment, even when the new value equals the old one. The string
            ' literal must match the property name exactly; if the property is renamed and this
            ' text is not, the reported name no longer exists.
            Me.RaisePropertyChanged("Account")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1, IsNullable:=true)>  _
    Public Property AccountId() As String
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
            ' Only the Id string changes here, and the Account property keeps whatever object it
            ' already held.
            Me.RaisePropertyChanged("AccountId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2, IsNullable:=true)>  _
    Public Property AccountPartners() As QueryResult
        Get
            Return Me.accountPartnersField
        End Get
        Set
            Me.accountPartnersField = value
            ' Order 2 places this element directly after AccountId. Changing any Order value moves
            ' where that element is written relative to the others.
            Me.RaisePropertyChanged("AccountPartners")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3, IsNullable:=true)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            Return Me.activityHistoriesField
        End Get
        Set
            Me.activityHistoriesField = value
            Me.RaisePropertyChanged("ActivityHistories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4, IsNullable:=true)>  _
    Public Property Amount() As System.Nullable(Of Double)
        Get
            ' Returns Nothing when no amount was set or read, which is distinct from an amount of
            ' zero.
            Return Me.amountField
        End Get
        Set
            ' Setting Amount leaves AmountSpecified as it was. After Amount = 1500.0 on a new
            ' instance, the flag is still False and no Amount element is written until
            ' AmountSpecified = True.
            Me.amountField = value
            Me.RaisePropertyChanged("Amount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AmountSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML, and XmlSerializer reads it before writing
            ' Amount. False omits the element, True writes it, and True with Amount Nothing writes
            ' a nil element.
            Return Me.amountFieldSpecified
        End Get
        Set
            ' The serializer calls this setter with True when it reads an Amount element, so
            ' deserialized objects come back with the flag set and the notification below fires
            ' during reading too.
            Me.amountFieldSpecified = value
            Me.RaisePropertyChanged("AmountSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5, IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6, IsNullable:=true)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7, IsNullable:=true)>  _
    Public Property Campaign() As Campaign
        Get
            ' The getter hands back the field as stored, with no lookup. If only CampaignId was
            ' filled, this returns Nothing.
            Return Me.campaignField
        End Get
        Set
            Me.campaignField = value
            Me.RaisePropertyChanged("Campaign")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8, IsNullable:=true)>  _
    Public Property CampaignId() As String
        Get
            Return Me.campaignIdField
        End Get
        Set
            Me.campaignIdField = value
            Me.RaisePropertyChanged("CampaignId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9, IsNullable:=true)>  _
    Public Property CloseDate() As System.Nullable(Of Date)
        Get
            ' DataType date writes only the calendar part. A value whose time is 15:30 goes out as
            ' its year, month and day alone, and reads back with time 00:00.
            Return Me.closeDateField
        End Get
        Set
            Me.closeDateField = value
            Me.RaisePropertyChanged("CloseDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CloseDateSpecified() As Boolean
        Get
            Return Me.closeDateFieldSpecified
        End Get
        Set
            ' Clearing this flag while CloseDate still holds a value keeps the value in memory but
            ' drops the element from the next serialized output.
            Me.closeDateFieldSpecified = value
            Me.RaisePropertyChanged("CloseDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10, IsNullable:=true)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11, IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12, IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13, IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' No DataType is given, unlike CloseDate, so this is written as a full dateTime with
            ' its time of day.
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Set to True by the serializer when a CreatedDate element is present. A round-tripped
            ' object therefore writes CreatedDate back out unless the caller clears the flag.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=14, IsNullable:=true)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            ' Strings are stored exactly as given, with no trimming, length check or validation.
            ' Empty text and Nothing are both accepted, and they serialize differently: Nothing
            ' becomes a nil element.
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15, IsNullable:=true)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
            Me.RaisePropertyChanged("Events")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=16, IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=17, IsNullable:=true)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=18, IsNullable:=true)>  _
    Public Property Fiscal() As String
        Get
            ' A plain string with no link to FiscalQuarter or FiscalYear. Setting it does not
            ' change either number.
            Return Me.fiscalField
        End Get
        Set
            Me.fiscalField = value
            Me.RaisePropertyChanged("Fiscal")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=19, IsNullable:=true)>  _
    Public Property FiscalQuarter() As System.Nullable(Of Integer)
        Get
            ' Nothing and 0 are different values here, and only FiscalQuarterSpecified decides
            ' whether either one is written.
            Return Me.fiscalQuarterField
        End Get
        Set
            Me.fiscalQuarterField = value
            Me.RaisePropertyChanged("FiscalQuarter")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FiscalQuarterSpecified() As Boolean
        Get
            Return Me.fiscalQuarterFieldSpecified
        End Get
        Set
            ' Each Specified setter raises its own notification name, so listeners see the value
            ' and its flag as two separate changes.
            Me.fiscalQuarterFieldSpecified = value
            Me.RaisePropertyChanged("FiscalQuarterSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=20, IsNullable:=true)>  _
    Public Property FiscalYear() As System.Nullable(Of Integer)
        Get
            Return Me.fiscalYearField
        End Get
        Set
            ' Assigning Nothing clears the value but leaves FiscalYearSpecified alone. If the flag
            ' is still True, the next output carries a nil FiscalYear element instead of omitting
            ' it.
            Me.fiscalYearField = value
            Me.RaisePropertyChanged("FiscalYear")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FiscalYearSpecified() As Boolean
        Get
            Return Me.fiscalYearFieldSpecified
        End Get
        Set
            Me.fiscalYearFieldSpecified = value
            Me.RaisePropertyChanged("FiscalYearSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=21, IsNullable:=true)>  _
    Public Property ForecastCategory() As String
        Get
            Return Me.forecastCategoryField
        End Get
        Set
            Me.forecastCategoryField = value
            Me.RaisePropertyChanged("ForecastCategory")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=22, IsNullable:=true)>  _
    Public Property ForecastCategoryName() As String
        Get
            Return Me.forecastCategoryNameField
        End Get
        Set
            Me.forecastCategoryNameField = value
            Me.RaisePropertyChanged("ForecastCategoryName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=23, IsNullable:=true)>  _
    Public Property HasOpportunityLineItem() As System.Nullable(Of Boolean)
        Get
            ' With HasOpportunityLineItemSpecified True, the values Nothing, True and False
            ' produce a nil element, true and false. With it False, no element is written at all.
            Return Me.hasOpportunityLineItemField
        End Get
        Set
            Me.hasOpportunityLineItemField = value
            Me.RaisePropertyChanged("HasOpportunityLineItem")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasOpportunityLineItemSpecified() As Boolean
        Get
            Return Me.hasOpportunityLineItemFieldSpecified
        End Get
        Set
            ' The flag is independent of OpportunityLineItems. Filling that collection sets
            ' neither this flag nor HasOpportunityLineItem.
            Me.hasOpportunityLineItemFieldSpecified = value
            Me.RaisePropertyChanged("HasOpportunityLineItemSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=24, IsNullable:=true)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=25, IsNullable:=true)>  _
    Public Property IsClosed() As System.Nullable(Of Boolean)
        Get
            Return Me.isClosedField
        End Get
        Set
            ' Stored as given. IsClosed and IsWon are separate fields, and no code here makes one
            ' follow the other.
            Me.isClosedField = value
            Me.RaisePropertyChanged("IsClosed")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsClosedSpecified() As Boolean
        Get
            Return Me.isClosedFieldSpecified
        End Get
        Set
            Me.isClosedFieldSpecified = value
            Me.RaisePropertyChanged("IsClosedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=26, IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' Only stored and serialized. Setting True here has no effect beyond the value written
            ' to XML.
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=27, IsNullable:=true)>  _
    Public Property IsWon() As System.Nullable(Of Boolean)
        Get
            Return Me.isWonField
        End Get
        Set
            ' IsWon = True with IsWonSpecified False is a concrete case of an omitted element: the
            ' value stays in memory but no IsWon element goes out.
            Me.isWonField = value
            Me.RaisePropertyChanged("IsWon")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsWonSpecified() As Boolean
        Get
            Return Me.isWonFieldSpecified
        End Get
        Set
            Me.isWonFieldSpecified = value
            Me.RaisePropertyChanged("IsWonSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=28, IsNullable:=true)>  _
    Public Property LastActivityDate() As System.Nullable(Of Date)
        Get
            ' Date-only like CloseDate, so any time of day is dropped on output and reads back as
            ' midnight.
            Return Me.lastActivityDateField
        End Get
        Set
            Me.lastActivityDateField = value
            Me.RaisePropertyChanged("LastActivityDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastActivityDateSpecified() As Boolean
        Get
            Return Me.lastActivityDateFieldSpecified
        End Get
        Set
            ' The value and flag may be set in either order, because nothing is written until
            ' serialization. Both must be in place before that call for the element to appear.
            Me.lastActivityDateFieldSpecified = value
            Me.RaisePropertyChanged("LastActivityDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=29, IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            ' Stores only the User object. LastModifiedById is a separate field and is not updated
            ' from it.
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=30, IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=31, IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            ' Written as a full dateTime, because no DataType narrows it to a date.
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=32, IsNullable:=true)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            ' Same Specified rules as the other dates: Nothing with the flag True writes a nil
            ' element, and the flag False writes nothing.
            Me.lastReferencedDateField = value
            Me.RaisePropertyChanged("LastReferencedDate")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=33, IsNullable:=true)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            ' The Nullable field keeps any Date assigned, and the only guard on output is
            ' LastViewedDateSpecified.
            Me.lastViewedDateField = value
            Me.RaisePropertyChanged("LastViewedDate")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=34, IsNullable:=true)>  _
    Public Property LeadSource() As String
        Get
            Return Me.leadSourceField
        End Get
        Set
            Me.leadSourceField = value
            Me.RaisePropertyChanged("LeadSource")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=35, IsNullable:=true)>  _
    Public Property Name() As String
        Get
            ' Order 35 places Name between LeadSource and NextStep in the element sequence.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=36, IsNullable:=true)>  _
    Public Property NextStep() As String
        Get
            Return Me.nextStepField
        End Get
        Set
            Me.nextStepField = value
            Me.RaisePropertyChanged("NextStep")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=37, IsNullable:=true)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            ' Replaces the whole QueryResult reference. The previous object is no longer reachable
            ' through this property, and no per-item update happens here.
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=38, IsNullable:=true)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=39, IsNullable:=true)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
            Me.RaisePropertyChanged("OpenActivities")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=40, IsNullable:=true)>  _
    Public Property OpportunityCompetitors() As QueryResult
        Get
            Return Me.opportunityCompetitorsField
        End Get
        Set
            Me.opportunityCompetitorsField = value
            Me.RaisePropertyChanged("OpportunityCompetitors")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=41, IsNullable:=true)>  _
    Public Property OpportunityContactRoles() As QueryResult
        Get
            Return Me.opportunityContactRolesField
        End Get
        Set
            Me.opportunityContactRolesField = value
            Me.RaisePropertyChanged("OpportunityContactRoles")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=42, IsNullable:=true)>  _
    Public Property OpportunityHistories() As QueryResult
        Get
            Return Me.opportunityHistoriesField
        End Get
        Set
            Me.opportunityHistoriesField = value
            Me.RaisePropertyChanged("OpportunityHistories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=43, IsNullable:=true)>  _
    Public Property OpportunityLineItems() As QueryResult
        Get
            ' This collection is stored apart from HasOpportunityLineItem, and neither property
            ' reads or updates the other.
            Return Me.opportunityLineItemsField
        End Get
        Set
            Me.opportunityLineItemsField = value
            Me.RaisePropertyChanged("OpportunityLineItems")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=44, IsNullable:=true)>  _
    Public Property OpportunityPartnersFrom() As QueryResult
        Get
            Return Me.opportunityPartnersFromField
        End Get
        Set
            Me.opportunityPartnersFromField = value
            Me.RaisePropertyChanged("OpportunityPartnersFrom")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=45, IsNullable:=true)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set
            ' Owner and OwnerId are two independent fields. Assigning a User here leaves OwnerId
            ' unchanged.
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=46, IsNullable:=true)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            ' The Id string is not checked against Owner, so the two may refer to different users
            ' if set separately.
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=47, IsNullable:=true)>  _
    Public Property Partners() As QueryResult
        Get
            Return Me.partnersField
        End Get
        Set
            Me.partnersField = value
            Me.RaisePropertyChanged("Partners")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=48, IsNullable:=true)>  _
    Public Property Pricebook2() As Pricebook2
        Get
            Return Me.pricebook2Field
        End Get
        Set
            ' The Pricebook2 object and Pricebook2Id follow the same independent pairing. Each is
            ' written as its own element, at Order 48 and 49.
            Me.pricebook2Field = value
            Me.RaisePropertyChanged("Pricebook2")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=49, IsNullable:=true)>  _
    Public Property Pricebook2Id() As String
        Get
            Return Me.pricebook2IdField
        End Get
        Set
            Me.pricebook2IdField = value
            Me.RaisePropertyChanged("Pricebook2Id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=50, IsNullable:=true)>  _
    Public Property Probability() As System.Nullable(Of Double)
        Get
            ' A Double held as Nullable. No range is enforced, so any Double, including negative
            ' values, is stored and written as given.
            Return Me.probabilityField
        End Get
        Set
            Me.probabilityField = value
            Me.RaisePropertyChanged("Probability")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProbabilitySpecified() As Boolean
        Get
            Return Me.probabilityFieldSpecified
        End Get
        Set
            ' Probability has the same rule as Amount: the element appears only while this flag is
            ' True, whatever Probability holds.
            Me.probabilityFieldSpecified = value
            Me.RaisePropertyChanged("ProbabilitySpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=51, IsNullable:=true)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=52, IsNullable:=true)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=53, IsNullable:=true)>  _
    Public Property Shares() As QueryResult
        Get
            Return Me.sharesField
        End Get
        Set
            Me.sharesField = value
            Me.RaisePropertyChanged("Shares")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=54, IsNullable:=true)>  _
    Public Property StageName() As String
        Get
            ' Stored as free text with no check against any list of stages. IsClosed and IsWon are
            ' not updated from it.
            Return Me.stageNameField
        End Get
        Set
            Me.stageNameField = value
            Me.RaisePropertyChanged("StageName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=55, IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Written as a full dateTime, since no DataType is given. At Order 55, it is the last
            ' Specified-guarded element in the sequence.
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' When set True by the serializer on read, this flag makes SystemModstamp serialize
            ' again on the next write, unless it is reset to False.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=56, IsNullable:=true)>  _
    Public Property Tasks() As QueryResult
        Get
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
            Me.RaisePropertyChanged("Tasks")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=57, IsNullable:=true)>  _
    Public Property Type() As String
        Get
            ' Because Order is set on every element here, any new element property must also be
            ' given an Order value, or XmlSerializer refuses to build a serializer for the class.
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=58, IsNullable:=true)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' At Order 58, this is the last of the 59 ordered elements, numbered 0 through 58. A
            ' new element placed after it would take Order 59.
            Return Me.userRecordAccessField
        End Get
        Set
            ' Like every setter here, this assigns without comparing to the old value, so
            ' assigning the same object still reaches the notification below.
            Me.userRecordAccessField = value
            ' The final notification follows the same pattern as the rest: the field is already
            ' updated, and the name passed is the literal property name.
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
End Class
