' Defines two record classes, mm_kamoku__c and seikyu__c, that XmlSerializer maps to and from
' elements of the urn:sobject.enterprise.soap.sforce.com namespace so that records of these types
' can be carried in SOAP messages. Both inherit sObject and follow one pattern: a private backing
' field per element, and a public property whose setter stores the value and then passes the
' property's own name to RaisePropertyChanged. Each Date or Boolean member also has a companion
' Specified flag, which XmlSerializer checks to decide whether that element is written at all.
' Elements go out in the sequence given by their Order numbers, 0 to 31 in the first class and 0
' to 38 in the second. A value and its flag are independent, so code that builds a record must set
' both before a date or flag is sent, while the serializer sets the flag to True when it reads
' that element.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Partial Public Class mm_kamoku__c
        Inherits sObject
        
        ''' <summary>
        ''' Each instance holds one mm_kamoku__c record as XmlSerializer reads it from, or writes it
        ''' to, the namespace named in the class attribute. Every backing field in this class is
        ''' assigned only by its own property setter, so each change made through the public surface
        ''' reaches RaisePropertyChanged. Because the class is marked Serializable, runtime
        ''' serialization captures these private fields, Specified flags included, rather than the
        ''' properties.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        ''' <summary>
        ''' The QueryResult members are independent of one another. Attachments, CombinedAttachments
        ''' and NotesAndAttachments are separate fields, and filling one does not populate the
        ''' others.
        ''' </summary>
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' The nested User object and the CreatedById string are stored separately. Assigning one
        ''' never changes the other, so a record built by hand can carry an object and an id that
        ''' disagree.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Nullable, so that an element marked xsi:nil can be read back as Nothing. Whether the
        ''' element is written at all depends on createdDateFieldSpecified, not on whether this
        ''' value is Nothing.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Starts as False, so a new instance leaves CreatedDate out of outgoing XML, even after
        ''' CreatedDate is assigned, until this flag is also set to True.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private historiesField As QueryResult
        
        ''' <summary>
        ''' Holds one of three states: Nothing, True or False. Together with its flag, the element
        ''' can be absent, present as nil, or present with a value.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses the same object-and-id split as createdByField. lastModifiedByIdField is the string
        ''' partner, and nothing here keeps the two in step.
        ''' </summary>
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' lastReferencedDateField and lastViewedDateField follow the same value-plus-flag pattern.
        ''' Each flag changes only when its property is assigned; setting the value to Nothing
        ''' leaves the flag as it was.
        ''' </summary>
        Private lastReferencedDateField As System.Nullable(Of Date)
        
        Private lastReferencedDateFieldSpecified As Boolean
        
        Private lastViewedDateField As System.Nullable(Of Date)
        
        Private lastViewedDateFieldSpecified As Boolean
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        ''' <summary>
        ''' Typed as Name, unlike CreatedBy and LastModifiedBy, which use User. It is held apart
        ''' from ownerIdField, and neither updates the other.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        ''' <summary>
        ''' A Date with a flag, like the other timestamps. While its flag is False, the element is
        ''' left out even when a value is present.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed, so it has no Specified flag. When Nothing, it is still written, as a
        ''' nil element, because its attribute sets IsNullable.
        ''' </summary>
        Private userRecordAccessField As UserRecordAccess
        
        Private wORK_mm__rField As QueryResult
        
        ''' <summary>
        ''' String members need no Specified flag: Nothing already marks an unset value. With
        ''' IsNullable true, such a value goes out as a nil element rather than being omitted.
        ''' </summary>
        Private amount_kbn__cField As String
        
        Private billing_remarks__cField As String
        
        Private fee_name__cField As String
        
        ''' <summary>
        ''' A nullable Boolean paired with result_output__cFieldSpecified, so it has the same
        ''' three-way absent, nil or value behaviour as isDeletedField.
        ''' </summary>
        Private result_output__cField As System.Nullable(Of Boolean)
        
        Private result_output__cFieldSpecified As Boolean
        
        Private search_key__cField As String
        
        Private seikyumeisais_kamoku__rField As QueryResult
        
        Private ssid_service_name__cField As String
        
        Private ssis_cd__cField As String
        
        ''' <summary>
        ''' IsNullable:=true makes XmlSerializer write Nothing as an element carrying xsi:nil="true"
        ''' instead of dropping it. Once any member in a class uses Order, every serialized member
        ''' must have one, or building the serializer throws. A new property therefore needs its own
        ''' Order number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                Return Me.attachedContentDocumentsField
            End Get
            Set
                Me.attachedContentDocumentsField = value
                ' Raised after the field is written, so a handler that reads
                ' AttachedContentDocuments sees the new value. It fires on every assignment,
                ' including one that repeats the current value.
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
        ''' Order 3 places CreatedBy after CombinedAttachments. CreatedById follows at Order 4, so
        ''' the object and its id string are written side by side.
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
        ''' No DataType is given, so XmlSerializer writes this as an xsd:dateTime, with both date
        ''' and time of day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                ' Assigning here leaves CreatedDateSpecified unchanged. Set that flag as well, or
                ' the value stays in memory but is not serialized.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it through the
        ''' name CreatedDate plus Specified, so renaming either property breaks the pairing.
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
        
        ''' <summary>
        ''' With IsDeletedSpecified False, nothing is written whatever this holds. With the flag
        ''' True, Nothing gives an IsDeleted element with xsi:nil="true", and False gives an
        ''' IsDeleted element containing false.
        ''' </summary>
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
        
        ''' <summary>
        ''' After deserialization this reads True only if an IsDeleted element was in the incoming
        ''' XML. If the element was absent, the flag keeps its default of False and IsDeleted stays
        ''' Nothing.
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
        
        ''' <summary>
        ''' Plain string, with no format check in the setter. Nothing is accepted and is sent as
        ''' nil.
        ''' </summary>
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
        ''' Written at Order 12, between LastModifiedDate and LastViewedDate, and only while
        ''' LastReferencedDateSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' No ElementName is given, so the XML element is named after the property. Renaming the
        ''' property changes the element name on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                ' The name passed here is a literal string. It must be updated by hand if the
                ' property is renamed, or listeners will receive a name that matches no property.
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Owner at Order 17 and OwnerId at Order 18 are written side by side, but each is set and
        ''' serialized on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property Owner() As Name
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property OwnerId() As String
            Get
                Return Me.ownerIdField
            End Get
            Set
                Me.ownerIdField = value
                Me.RaisePropertyChanged("OwnerId")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Has no DataType, like CreatedDate, so the time of day is kept. It goes out only while
        ''' SystemModstampSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                Me.systemModstampField = value
                Me.RaisePropertyChanged("SystemModstamp")
            End Set
        End Property
        
        ''' <summary>
        ''' Raises its own notification, separate from SystemModstamp. A listener that watches only
        ''' SystemModstamp will not see the flag change.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
        ''' The last member in Order 0 to 23, a range both classes here share. This class's own
        ''' members start at Order 24.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property WORK_mm__r() As QueryResult
            Get
                Return Me.wORK_mm__rField
            End Get
            Set
                Me.wORK_mm__rField = value
                Me.RaisePropertyChanged("WORK_mm__r")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any string, including Nothing or an empty string, without checks. Any
        ''' validation must happen before the value is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property amount_kbn__c() As String
            Get
                Return Me.amount_kbn__cField
            End Get
            Set
                Me.amount_kbn__cField = value
                Me.RaisePropertyChanged("amount_kbn__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property billing_remarks__c() As String
            Get
                Return Me.billing_remarks__cField
            End Get
            Set
                Me.billing_remarks__cField = value
                Me.RaisePropertyChanged("billing_remarks__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property fee_name__c() As String
            Get
                Return Me.fee_name__cField
            End Get
            Set
                Me.fee_name__cField = value
                Me.RaisePropertyChanged("fee_name__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 27 sits between fee_name__c and search_key__c. Its flag below has no Order because
        ''' XmlIgnore removes it from the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property result_output__c() As System.Nullable(Of Boolean)
            Get
                Return Me.result_output__cField
            End Get
            Set
                ' Storing False differs from leaving Nothing. While result_output__cSpecified is
                ' True, the first is written as false and the second as a nil element.
                Me.result_output__cField = value
                Me.RaisePropertyChanged("result_output__c")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag's name must be exactly result_output__c followed by Specified, suffix included,
        ''' for XmlSerializer to pair the two.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property result_output__cSpecified() As Boolean
            Get
                Return Me.result_output__cFieldSpecified
            End Get
            Set
                Me.result_output__cFieldSpecified = value
                Me.RaisePropertyChanged("result_output__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property search_key__c() As String
            Get
                Return Me.search_key__cField
            End Get
            Set
                Me.search_key__cField = value
                Me.RaisePropertyChanged("search_key__c")
            End Set
        End Property
        
        ''' <summary>
        ''' A nested QueryResult, written at Order 29 among the string custom members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property seikyumeisais_kamoku__r() As QueryResult
            Get
                Return Me.seikyumeisais_kamoku__rField
            End Get
            Set
                Me.seikyumeisais_kamoku__rField = value
                Me.RaisePropertyChanged("seikyumeisais_kamoku__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property ssid_service_name__c() As String
            Get
                Return Me.ssid_service_name__cField
            End Get
            Set
                Me.ssid_service_name__cField = value
                Me.RaisePropertyChanged("ssid_service_name__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Has the highest Order in this class, 31. A member added after it would take 32.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property ssis_cd__c() As String
            Get
                Return Me.ssis_cd__cField
            End Get
            Set
                Me.ssis_cd__cField = value
                Me.RaisePropertyChanged("ssis_cd__c")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Partial Public Class seikyu__c
        Inherits sObject
        
        ''' <summary>
        ''' Each instance holds one seikyu__c record and uses the same Order 0 to 23 for the shared
        ''' members as mm_kamoku__c, so both classes write those elements identically. Its own
        ''' members run from Order 24 to 38.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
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
        
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' Same role as wORK_mm__rField in the other class: a nested QueryResult written at Order
        ''' 23.
        ''' </summary>
        Private wORK_seikyuHeder__rField As QueryResult
        
        ''' <summary>
        ''' The string kokyakumei__c and the kokyaku__c object in kokyakumei__rField are separate
        ''' fields. Neither setter touches the other, so keeping them consistent is up to the
        ''' caller.
        ''' </summary>
        Private kokyakumei__cField As String
        
        Private kokyakumei__rField As kokyaku__c
        
        ''' <summary>
        ''' Held as plain text, not as a Date, so no format is enforced on read or write.
        ''' </summary>
        Private result_accrued_ym__cField As String
        
        Private result_billingfrom__cField As String
        
        Private result_itemid__cField As String
        
        Private result_ordername__cField As String
        
        Private result_orderstatus__cField As String
        
        Private result_pjcode__cField As String
        
        Private result_pjname__cField As String
        
        ''' <summary>
        ''' The three serviceclass strings are independent, and nothing here ties one value to
        ''' another.
        ''' </summary>
        Private result_serviceclass1__cField As String
        
        Private result_serviceclass2__cField As String
        
        Private result_serviceclass3__cField As String
        
        ''' <summary>
        ''' A nested QueryResult, separate from the other QueryResult members.
        ''' </summary>
        Private seikyumeisais__rField As QueryResult
        
        ''' <summary>
        ''' Paired with use_years__cFieldSpecified, and serialized with DataType date, unlike the
        ''' other Date members.
        ''' </summary>
        Private use_years__cField As System.Nullable(Of Date)
        
        Private use_years__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string held apart from use_years__cField. Changing one never updates the other.
        ''' </summary>
        Private use_years_rpt__cField As String
        
        ''' <summary>
        ''' Order numbers 0 to 23 match those in mm_kamoku__c exactly, so the shared elements appear
        ''' in the same sequence in both record types.
        ''' </summary>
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
        ''' Written as xsd:dateTime with the time of day, in contrast to use_years__c, whose
        ''' DataType is date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                ' Assigning here leaves CreatedDateSpecified as it was. Both must be set for the
                ' value to appear in outgoing XML.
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
        
        ''' <summary>
        ''' Follows the same rules as IsDeletedSpecified in mm_kamoku__c. It is False on a new
        ''' instance and set to True by the serializer only when the element is read.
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
        
        ''' <summary>
        ''' The element name comes from the property name, as with every member here. The string
        ''' passed to RaisePropertyChanged must match it.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property Owner() As Name
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property OwnerId() As String
            Get
                Return Me.ownerIdField
            End Get
            Set
                Me.ownerIdField = value
                Me.RaisePropertyChanged("OwnerId")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
        ''' Order 23 closes the shared members. kokyakumei__c follows at 24.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property WORK_seikyuHeder__r() As QueryResult
            Get
                Return Me.wORK_seikyuHeder__rField
            End Get
            Set
                Me.wORK_seikyuHeder__rField = value
                Me.RaisePropertyChanged("WORK_seikyuHeder__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property kokyakumei__c() As String
            Get
                Return Me.kokyakumei__cField
            End Get
            Set
                Me.kokyakumei__cField = value
                Me.RaisePropertyChanged("kokyakumei__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a nested kokyaku__c object at Order 25, directly after its string partner at 24.
        ''' The two are serialized independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property kokyakumei__r() As kokyaku__c
            Get
                Return Me.kokyakumei__rField
            End Get
            Set
                Me.kokyakumei__rField = value
                Me.RaisePropertyChanged("kokyakumei__r")
            End Set
        End Property
        
        ''' <summary>
        ''' Any text is accepted. Callers that need a particular layout must check it before
        ''' assigning.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property result_accrued_ym__c() As String
            Get
                Return Me.result_accrued_ym__cField
            End Get
            Set
                Me.result_accrued_ym__cField = value
                Me.RaisePropertyChanged("result_accrued_ym__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property result_billingfrom__c() As String
            Get
                Return Me.result_billingfrom__cField
            End Get
            Set
                Me.result_billingfrom__cField = value
                Me.RaisePropertyChanged("result_billingfrom__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property result_itemid__c() As String
            Get
                Return Me.result_itemid__cField
            End Get
            Set
                Me.result_itemid__cField = value
                Me.RaisePropertyChanged("result_itemid__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property result_ordername__c() As String
            Get
                Return Me.result_ordername__cField
            End Get
            Set
                Me.result_ordername__cField = value
                Me.RaisePropertyChanged("result_ordername__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property result_orderstatus__c() As String
            Get
                Return Me.result_orderstatus__cField
            End Get
            Set
                Me.result_orderstatus__cField = value
                Me.RaisePropertyChanged("result_orderstatus__c")
            End Set
        End Property
        
        ''' <summary>
        ''' A string at Order 31. This class continues past that number, unlike mm_kamoku__c, which
        ''' stops there.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property result_pjcode__c() As String
            Get
                Return Me.result_pjcode__cField
            End Get
            Set
                Me.result_pjcode__cField = value
                Me.RaisePropertyChanged("result_pjcode__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property result_pjname__c() As String
            Get
                Return Me.result_pjname__cField
            End Get
            Set
                Me.result_pjname__cField = value
                Me.RaisePropertyChanged("result_pjname__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property result_serviceclass1__c() As String
            Get
                Return Me.result_serviceclass1__cField
            End Get
            Set
                Me.result_serviceclass1__cField = value
                Me.RaisePropertyChanged("result_serviceclass1__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property result_serviceclass2__c() As String
            Get
                Return Me.result_serviceclass2__cField
            End Get
            Set
                Me.result_serviceclass2__cField = value
                Me.RaisePropertyChanged("result_serviceclass2__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property result_serviceclass3__c() As String
            Get
                Return Me.result_serviceclass3__cField
            End Get
            Set
                Me.result_serviceclass3__cField = value
                Me.RaisePropertyChanged("result_serviceclass3__c")
            End Set
        End Property
        
        ''' <summary>
        ''' A nested QueryResult at Order 36, placed between the serviceclass strings and
        ''' use_years__c.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property seikyumeisais__r() As QueryResult
            Get
                Return Me.seikyumeisais__rField
            End Get
            Set
                Me.seikyumeisais__rField = value
                Me.RaisePropertyChanged("seikyumeisais__r")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType:="date" makes XmlSerializer write only the calendar date, as xsd:date. The time
        ''' of day is dropped on output, and a value read back has a midnight time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=37)>  _
        Public Property use_years__c() As System.Nullable(Of Date)
            Get
                Return Me.use_years__cField
            End Get
            Set
                ' Any time part kept here lives only in memory and is lost on serialization. The
                ' value is sent only if use_years__cSpecified is also True.
                Me.use_years__cField = value
                Me.RaisePropertyChanged("use_years__c")
            End Set
        End Property
        
        ''' <summary>
        ''' While False, use_years__c is left out entirely. While True and use_years__c is Nothing,
        ''' the element is written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property use_years__cSpecified() As Boolean
            Get
                Return Me.use_years__cFieldSpecified
            End Get
            Set
                Me.use_years__cFieldSpecified = value
                Me.RaisePropertyChanged("use_years__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The highest Order in either class, 38. A member added to seikyu__c would take 39.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property use_years_rpt__c() As String
            Get
                Return Me.use_years_rpt__cField
            End Get
            Set
                Me.use_years_rpt__cField = value
                Me.RaisePropertyChanged("use_years_rpt__c")
            End Set
        End Property
    End Class
    
End Namespace
