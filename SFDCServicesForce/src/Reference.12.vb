
''' <summary>
''' Defines three SOAP data classes, policy_year__c, billing_cd__c and tanka__History, each
''' inheriting from sObject and exposing one private backing field per XML element through a
''' property. Every setter stores the value first and then calls the inherited RaisePropertyChanged
''' with the property's own name. XmlSerializer writes and reads the elements in the sequence set by
''' each Order value, and IsNullable makes a Nothing value go out as an xsi:nil element instead of
''' being left out. Each Nullable Date, Boolean or Double member is paired with an XmlIgnore'd
''' Specified flag that the serializer checks to decide whether the element appears at all. Setting
''' a value never sets its flag, so callers must set both.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class policy_year__c
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Stays Nothing until assigned or filled by deserialization. Because the property is
    ''' IsNullable, a Nothing value is serialized as an xsi:nil element rather than dropped from the
    ''' message.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Typed User here, while tanka__History keeps its creator in a field of type Name. Check the
    ''' two types before copying a creator from one class to the other.
    ''' </summary>
    Private createdByField As User
    
    ''' <summary>
    ''' The creator's Id string is its own element, separate from the CreatedBy object. A message
    ''' may carry either one without the other, so code must not assume both are filled.
    ''' </summary>
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable so that "no date" can be told apart from a real date. A new instance starts with
    ''' Nothing here and False in the flag below, so it sends no CreatedDate element.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' This flag, not the date's HasValue, decides whether XmlSerializer emits CreatedDate. It is a
    ''' plain Boolean and defaults to False.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds the Customer_policy__r result, which sits at Order 6 in this class only. billing_cd__c
    ''' puts FeedSubscriptionsForEntity in that slot instead.
    ''' </summary>
    Private customer_policy__rField As QueryResult
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' Has three states: Nothing, True and False. Whether any of them is sent depends on
    ''' isDeletedFieldSpecified.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Owner is typed Name, unlike CreatedBy and LastModifiedBy, which are typed User.
    ''' </summary>
    Private ownerField As Name
    
    ''' <summary>
    ''' Sent as its own element at Order 18, next to the Owner object at 17. The two are kept
    ''' independently, so setting one leaves the other as it was.
    ''' </summary>
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' The leading lowercase letter is kept as is. With no explicit element name on the property,
    ''' the XML element is named exactly devicePrice_policy__r.
    ''' </summary>
    Private devicePrice_policy__rField As QueryResult
    
    ''' <summary>
    ''' A Double rather than an integer or Decimal. Values read from XML arrive as floating point,
    ''' so exact comparisons on fractional amounts can fail.
    ''' </summary>
    Private monthly__cField As System.Nullable(Of Double)
    
    ''' <summary>
    ''' Must be True for monthly__c to be written. It defaults to False, so a value alone is
    ''' silently dropped from outgoing messages.
    ''' </summary>
    Private monthly__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Also a Double. Converting it with CInt uses banker's rounding, so 2.5 becomes 2 and 3.5
    ''' becomes 4.
    ''' </summary>
    Private year__cField As System.Nullable(Of Double)
    
    Private year__cFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the field as stored, with no defaulting or lazy fetch. Nothing comes back
            ' until a value has been assigned or deserialized.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            ' The field is written before the notification below is raised. A handler that reads
            ' AttachedContentDocuments therefore already sees the new value.
            Me.attachedContentDocumentsField = value
            ' This literal must equal the property name exactly. The compiler does not check it,
            ' so renaming the property means renaming this string as well.
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            ' No comparison with the previous value is made, so assigning the same value again
            ' still raises the notification.
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            ' The assignment has no validation. Any QueryResult, including Nothing, is accepted
            ' and sent as it is.
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedBy() As User
        Get
            ' Holds the full User object for the creator. It is separate from CreatedById, and
            ' reading it does not consult that Id.
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' Returns Nothing when no date was set or received. Use HasValue before reading Value,
            ' because Value throws on an empty Nullable.
            Return Me.createdDateField
        End Get
        Set
            ' Setting a date leaves CreatedDateSpecified untouched. If the flag is still False,
            ' the serializer skips the element and the date never reaches the request.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer sets it to True when
            ' it reads a CreatedDate element, so after deserialization it tells whether the
            ' message carried the date.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            ' This notification is separate from CreatedDate's. Setting both the date and the flag
            ' therefore raises two notifications, one per property name.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Customer_policy__r() As QueryResult
        Get
            Return Me.customer_policy__rField
        End Get
        Set
            Me.customer_policy__rField = value
            ' Raised under the name with its original capitalization, which must match the
            ' property for the same reason as the other setters.
            Me.RaisePropertyChanged("Customer_policy__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            ' Same pattern as the other setters. In this class the element sits at Order 7, one
            ' position later than in billing_cd__c.
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            ' With IsDeletedSpecified True and this value Nothing, the element is written as
            ' xsi:nil. With the flag False, it is omitted whatever this value holds.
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
            ' Like every Specified flag here, it is changed only by this setter or by the
            ' serializer. Assigning IsDeleted does not touch it.
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            ' Stores the User object for the last editor and leaves LastModifiedById as it was. A
            ' caller updating one should decide whether the other needs the same change.
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' As with CreatedDate, the date is serialized only when LastModifiedDateSpecified is
            ' also True.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            ' Nothing here plus LastReferencedDateSpecified True gives an xsi:nil element. Nothing
            ' plus the flag False gives no element at all.
            Return Me.lastReferencedDateField
        End Get
        Set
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            ' The setter accepts any Date, including Date.MinValue. No range check is applied
            ' before the value is stored and sent.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Name() As String
        Get
            ' This is a String element. It is distinct from the Name type that Owner is declared
            ' as, despite the shared identifier.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Owner() As Name
        Get
            ' Returns the Name-typed owner object, which is independent of the OwnerId string at
            ' the next Order position.
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            ' Updating OwnerId does not clear or refresh the Owner object, so the two can disagree
            ' after an assignment.
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Same Nullable-and-flag pairing as the other dates. SystemModstampSpecified must be
            ' True for this value to be sent.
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
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' The property and its type share the name UserRecordAccess, so the As clause names
            ' the type while Me.UserRecordAccess names this property.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property devicePrice_policy__r() As QueryResult
        Get
            ' Order 23 places this element after UserRecordAccess and before monthly__c in the
            ' serialized sequence.
            Return Me.devicePrice_policy__rField
        End Get
        Set
            Me.devicePrice_policy__rField = value
            Me.RaisePropertyChanged("devicePrice_policy__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property monthly__c() As System.Nullable(Of Double)
        Get
            ' Returns Nothing when no amount was set or received. Callers doing arithmetic must
            ' check HasValue first.
            Return Me.monthly__cField
        End Get
        Set
            ' Assigning 1200.5 while monthly__cSpecified is still False sends nothing. Setting the
            ' flag to True as well puts a monthly__c element carrying 1200.5 into the request.
            Me.monthly__cField = value
            Me.RaisePropertyChanged("monthly__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property monthly__cSpecified() As Boolean
        Get
            Return Me.monthly__cFieldSpecified
        End Get
        Set
            Me.monthly__cFieldSpecified = value
            ' As with the other flags, a False value here hides monthly__c from the output even
            ' when it holds a number.
            Me.RaisePropertyChanged("monthly__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property year__c() As System.Nullable(Of Double)
        Get
            Return Me.year__cField
        End Get
        Set
            ' Stored without validation, so negative or fractional values are kept and sent
            ' exactly as given.
            Me.year__cField = value
            Me.RaisePropertyChanged("year__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property year__cSpecified() As Boolean
        Get
            ' Specified properties carry XmlIgnore and no Order, so they do not take part in the
            ' element sequence that ends with year__c at Order 25.
            Return Me.year__cFieldSpecified
        End Get
        Set
            Me.year__cFieldSpecified = value
            Me.RaisePropertyChanged("year__cSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class billing_cd__c
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Uses the same standard members as policy_year__c, but has Histories instead of
    ''' Customer_policy__r and no Owner or OwnerId. Order numbers for same-named members therefore
    ''' differ: for example, ProcessInstances is 17 here and 19 in policy_year__c.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' Holds the Histories result at Order 7, a slot that policy_year__c does not have.
    ''' </summary>
    Private historiesField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' The property is WORK_kris__r with an uppercase W. Only this backing field lowercases the
    ''' first letter, and the XML element keeps the property's spelling.
    ''' </summary>
    Private wORK_kris__rField As QueryResult
    
    ''' <summary>
    ''' The backing field follows the property name billing_cd__c1. The XML element, however, is
    ''' named billing_cd__c through the attribute on the property.
    ''' </summary>
    Private billing_cd__c1Field As String
    
    Private billing_timing__cField As String
    
    Private customer_id__cField As String
    
    ''' <summary>
    ''' A plain String value. The related kokyaku__c object travels separately in kokyaku__rField,
    ''' and the two are not kept in step.
    ''' </summary>
    Private kokyaku__cField As String
    
    ''' <summary>
    ''' Holds a full kokyaku__c object at Order 26, right after the kokyaku__c string at Order 25.
    ''' </summary>
    Private kokyaku__rField As kokyaku__c
    
    Private label__cField As String
    
    ''' <summary>
    ''' One of three QueryResult members after the custom string fields, at Order 28. tm_kris_acs__r
    ''' follows at 29.
    ''' </summary>
    Private seikyumeisais2__rField As QueryResult
    
    Private tm_kris_acs__rField As QueryResult
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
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
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property WORK_kris__r() As QueryResult
        Get
            Return Me.wORK_kris__rField
        End Get
        Set
            Me.wORK_kris__rField = value
            Me.RaisePropertyChanged("WORK_kris__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("billing_cd__c", IsNullable:=true, Order:=22)>  _
    Public Property billing_cd__c1() As String
        Get
            ' Returns the value that the XML carries under the element name billing_cd__c, not
            ' billing_cd__c1.
            Return Me.billing_cd__c1Field
        End Get
        Set
            ' Code uses the name billing_cd__c1, while the wire uses billing_cd__c. Changing the
            ' element name in the attribute would stop this value from mapping to the service's
            ' element.
            Me.billing_cd__c1Field = value
            ' The notification uses the code name billing_cd__c1, not the element name, so
            ' listeners must key on billing_cd__c1.
            Me.RaisePropertyChanged("billing_cd__c1")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property billing_timing__c() As String
        Get
            Return Me.billing_timing__cField
        End Get
        Set
            Me.billing_timing__cField = value
            Me.RaisePropertyChanged("billing_timing__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property customer_id__c() As String
        Get
            Return Me.customer_id__cField
        End Get
        Set
            Me.customer_id__cField = value
            Me.RaisePropertyChanged("customer_id__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property kokyaku__c() As String
        Get
            Return Me.kokyaku__cField
        End Get
        Set
            Me.kokyaku__cField = value
            Me.RaisePropertyChanged("kokyaku__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property kokyaku__r() As kokyaku__c
        Get
            ' Returns the related object as deserialized. Nothing here does not imply that the
            ' kokyaku__c string is empty, because the two are read independently.
            Return Me.kokyaku__rField
        End Get
        Set
            ' Assigning the object does not update the kokyaku__c string, so a caller changing the
            ' relation should set both to keep them consistent.
            Me.kokyaku__rField = value
            Me.RaisePropertyChanged("kokyaku__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property label__c() As String
        Get
            Return Me.label__cField
        End Get
        Set
            Me.label__cField = value
            Me.RaisePropertyChanged("label__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property seikyumeisais2__r() As QueryResult
        Get
            Return Me.seikyumeisais2__rField
        End Get
        Set
            Me.seikyumeisais2__rField = value
            Me.RaisePropertyChanged("seikyumeisais2__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property tm_kris_acs__r() As QueryResult
        Get
            Return Me.tm_kris_acs__rField
        End Get
        Set
            Me.tm_kris_acs__rField = value
            ' tm_kris_acs__r is the last element of billing_cd__c at Order 29. A new element would
            ' need a higher Order to be written after it.
            Me.RaisePropertyChanged("tm_kris_acs__r")
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class tanka__History
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Here the creator is typed Name, not User. Only CreatedDate and IsDeleted have Specified
    ''' flags in this class, because they are its only Nullable members.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain String with no flag. It is sent as xsi:nil when Nothing and as text otherwise.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object so it can hold a value of any type. XmlSerializer records the runtime type with
    ''' xsi:type, and a custom class it was not told about makes serialization throw.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' Typed tanka__c, which links this record to a specific class rather than to the generic
    ''' sObject.
    ''' </summary>
    Private parentField As tanka__c
    
    ''' <summary>
    ''' A String kept apart from Parent, so a message can supply the Id without the related object
    ''' or the reverse.
    ''' </summary>
    Private parentIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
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
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Field() As String
        Get
            ' Returns the stored string unchanged. Nothing means no value was set or the element
            ' was absent or nil.
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("Field")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property NewValue() As Object
        Get
            ' Comes back as Object, so callers must test or convert the runtime type before use.
            ' After deserialization it depends on the xsi:type that the message supplied.
            Return Me.newValueField
        End Get
        Set
            ' Any object is accepted. No type check happens here; problems appear only when the
            ' object is serialized.
            Me.newValueField = value
            Me.RaisePropertyChanged("NewValue")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            ' Same handling as NewValue. Old and new values may hold different runtime types, so
            ' compare them with care.
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As tanka__c
        Get
            Return Me.parentField
        End Get
        Set
            ' Setting Parent leaves ParentId unchanged, so the two can point at different records
            ' unless both are assigned.
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            ' ParentId is the last element of tanka__History at Order 8, and its notification name
            ' matches the property exactly.
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class
