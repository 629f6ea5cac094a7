' Defines the XML shape of one custom record type sent and received through the enterprise SOAP
' sObject API, as a subclass of sObject. Each value lives in a private field behind a public
' property whose setter stores the value and then calls the inherited RaisePropertyChanged with
' that property's own name. XmlSerializer reads and writes the properties in the sequence set by
' their Order numbers 0 to 123, in the enterprise sObject namespace. Value-typed fields are
' Nullable and come with an XmlIgnore'd Specified flag that decides whether their element is
' written at all, while reference-typed fields have no such flag. String lookup ids sit beside __r
' properties holding the related record object, and QueryResult properties hold child-record query
' results, so callers must fill ids, objects and flags consistently themselves.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' These attributes govern handling outside the class body. XmlType puts every element in the
    ''' enterprise sObject namespace, Serializable allows runtime serializers to copy instances,
    ''' DebuggerStepThrough makes the debugger skip the one-line getters and setters, and
    ''' DesignerCategory("code") opens the file in the code editor instead of a designer. If the
    ''' namespace string changed, the serializer would write and expect these elements in a
    ''' different namespace from the one the sObject schema uses, so they would no longer match
    ''' incoming or outgoing messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class tanmatujyoho__c
        Inherits sObject
        
        ''' <summary>
        ''' Private fields are never serialized directly; XmlSerializer only sees the public
        ''' properties below, so a new field needs a matching property with an XmlElement Order to
        ''' reach the wire. This field holds a child-record QueryResult and starts as Nothing, which
        ''' the serializer writes as an element carrying xsi:nil="true" because its property sets
        ''' IsNullable to True.
        ''' </summary>
        Private AttachedContentDocumentsField As QueryResult
        
        ''' <summary>
        ''' Child-record fields such as this one are set on reading only when the incoming XML
        ''' contains the matching element; when a response does not carry that relationship they
        ''' stay Nothing, so callers must check for Nothing before walking the records.
        ''' </summary>
        Private AttachmentsField As QueryResult
        
        ''' <summary>
        ''' Nullable(Of Double) lets the field hold Nothing as "no number". The value travels as
        ''' xs:double, so decimal fractions are approximate: adding 0.1 and 0.2 read from two such
        ''' fields gives 0.30000000000000004, not 0.3, which matters if sums are compared for
        ''' equality.
        ''' </summary>
        Private BPO_price__cField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Partner flag for BPO_price__cField. It starts False, so a fresh instance writes no
        ''' BPO_price__c element at all until a caller sets the flag to True; when reading, the
        ''' serializer sets the flag to True itself if the element appears.
        ''' </summary>
        Private BPO_price__cFieldSpecified As Boolean
        
        Private CombinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' Holds the expanded User object, while CreatedByIdField holds only its id string. Nothing
        ''' in this class ties the two together: setting CreatedById leaves CreatedBy returning
        ''' whatever User was stored before, and the reverse is also true.
        ''' </summary>
        Private CreatedByField As User
        
        Private CreatedByIdField As String
        
        ''' <summary>
        ''' No DataType is given on the matching property, so this Date is written and read as a
        ''' full xs:dateTime with its time of day, unlike the fields further down whose properties
        ''' specify DataType "date" and drop the time.
        ''' </summary>
        Private CreatedDateField As System.Nullable(Of Date)
        
        Private CreatedDateFieldSpecified As Boolean
        
        Private ExternalId_MEID__cField As String
        
        Private FeedSubscriptionsForEntityField As QueryResult
        
        Private HistoriesField As QueryResult
        
        ''' <summary>
        ''' With its Specified partner this Nullable(Of Boolean) gives four outcomes on the wire:
        ''' flag False writes nothing; flag True with Nothing writes a nil element; flag True with
        ''' False or True writes that literal value.
        ''' </summary>
        Private IsDeletedField As System.Nullable(Of Boolean)
        
        Private IsDeletedFieldSpecified As Boolean
        
        Private KUIC__cField As String
        
        ''' <summary>
        ''' Same pairing as CreatedBy and CreatedById: the User object and the id string next to it
        ''' are stored independently and can disagree if only one of them is assigned.
        ''' </summary>
        Private LastModifiedByField As User
        
        Private LastModifiedByIdField As String
        
        Private LastModifiedDateField As System.Nullable(Of Date)
        
        Private LastModifiedDateFieldSpecified As Boolean
        
        Private LastReferencedDateField As System.Nullable(Of Date)
        
        Private LastReferencedDateFieldSpecified As Boolean
        
        Private LastViewedDateField As System.Nullable(Of Date)
        
        Private LastViewedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string field; Nothing is written as a nil element rather than left out, because
        ''' reference-typed properties here have no Specified flag to suppress them.
        ''' </summary>
        Private NameField As String
        
        Private NotesField As QueryResult
        
        Private NotesAndAttachmentsField As QueryResult
        
        Private ProcessInstancesField As QueryResult
        
        Private ProcessStepsField As QueryResult
        
        ''' <summary>
        ''' Lookup id string whose related record object is kept separately in Rentalitem__rField;
        ''' neither setter updates the other, so code that sends an update should set the id string
        ''' it intends to change.
        ''' </summary>
        Private Rentalitem__cField As String
        
        ''' <summary>
        ''' The declared type Rentalitem__c is the related record class, while the string field
        ''' above uses the same name with a Field suffix; VB resolves the name in an As clause as a
        ''' type, not as the property of that name.
        ''' </summary>
        Private Rentalitem__rField As Rentalitem__c
        
        ''' <summary>
        ''' Another xs:dateTime value with its own Specified flag; as with every Nullable field
        ''' here, assigning a value without setting the flag leaves the element out of the outgoing
        ''' message.
        ''' </summary>
        Private SystemModstampField As System.Nullable(Of Date)
        
        Private SystemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a nested UserRecordAccess object; the getter hands back this same reference, so
        ''' changes made through it are seen by this record too.
        ''' </summary>
        Private UserRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' A Nullable(Of Boolean) tested in a VB If statement treats Nothing as False, so a record
        ''' read without this element takes the same branch as one where it is explicitly False;
        ''' check HasValue when the two must differ.
        ''' </summary>
        Private anshin_op__cField As System.Nullable(Of Boolean)
        
        Private anshin_op__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date-only value: its property sets DataType "date", so a Date holding 13:45 on some day
        ''' is written as just year-month-day and reads back with a midnight time.
        ''' </summary>
        Private anshin_op_start__cField As System.Nullable(Of Date)
        
        Private anshin_op_start__cFieldSpecified As Boolean
        
        Private anshinop_avail_date__cField As System.Nullable(Of Date)
        
        Private anshinop_avail_date__cFieldSpecified As Boolean
        
        Private anshinop_available__cField As System.Nullable(Of Boolean)
        
        Private anshinop_available__cFieldSpecified As Boolean
        
        Private anshinop_use_date__cField As System.Nullable(Of Date)
        
        Private anshinop_use_date__cFieldSpecified As Boolean
        
        Private bat_change_avail_date__cField As System.Nullable(Of Date)
        
        Private bat_change_avail_date__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable(Of Boolean) with its own Specified flag, like anshinop_available__cField; the
        ''' serializer does not link the two flags, so each must be set separately.
        ''' </summary>
        Private bat_change_available__cField As System.Nullable(Of Boolean)
        
        Private bat_change_available__cFieldSpecified As Boolean
        
        Private bat_change_fin_date__cField As System.Nullable(Of Date)
        
        Private bat_change_fin_date__cFieldSpecified As Boolean
        
        Private bat_change_last_date__cField As System.Nullable(Of Date)
        
        Private bat_change_last_date__cFieldSpecified As Boolean
        
        Private bat_change_req_date__cField As System.Nullable(Of Date)
        
        Private bat_change_req_date__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Penalty-named numeric fields in this class are all Nullable(Of Double) paired with a
        ''' Specified flag; a Nothing value sent with the flag True becomes a nil element, not zero.
        ''' </summary>
        Private billingLostPenalty__cField As System.Nullable(Of Double)
        
        Private billingLostPenalty__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' String field with no related-object partner; note that billing_cd__c is also the name of
        ''' the type used for kris_ac__rField below, and VB reads the bare name as this property
        ''' inside expressions but as the type in an As clause.
        ''' </summary>
        Private billing_cd__cField As String
        
        ''' <summary>
        ''' Date-only field, written as xs:date; any time-of-day part set by a caller is dropped on
        ''' the wire and does not come back.
        ''' </summary>
        Private billing_start__cField As System.Nullable(Of Date)
        
        Private billing_start__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Lookup id string for a tanka__c record, paired with bposvc__rField. The _pre variants
        ''' further down repeat the same id-and-object pairing for a second lookup of the same
        ''' target type.
        ''' </summary>
        Private bposvc__cField As String
        
        ''' <summary>
        ''' Typed as tanka__c, which is also the name of a Nullable(Of Double) property of this
        ''' class; in an As clause VB resolves the name to the type, but a bare tanka__c inside an
        ''' expression here means the property.
        ''' </summary>
        Private bposvc__rField As tanka__c
        
        ''' <summary>
        ''' Second lookup id string, this one pointing at BPO_Price__c records through
        ''' bposvc_c__rField; it is stored independently of bposvc__cField above.
        ''' </summary>
        Private bposvc_c__cField As String
        
        ''' <summary>
        ''' BPO_Price__c differs from the property name BPO_price__c only by letter case, and VB
        ''' identifiers ignore case, so the compiler sees one name; it is taken as the type here
        ''' because it appears in an As clause.
        ''' </summary>
        Private bposvc_c__rField As BPO_Price__c
        
        Private bposvc_label__cField As String
        
        ''' <summary>
        ''' Paired with bposvc_pre__rField exactly as bposvc__cField pairs with bposvc__rField;
        ''' setting one leaves the other unchanged.
        ''' </summary>
        Private bposvc_pre__cField As String
        
        Private bposvc_pre__rField As tanka__c
        
        Private bposvc_pre_c__cField As String
        
        Private bposvc_pre_c__rField As BPO_Price__c
        
        ''' <summary>
        ''' Date-only value with a Specified partner; the _pre date below is a separate field with
        ''' its own flag, so copying one into the other must copy both the value and its flag.
        ''' </summary>
        Private bposvc_start__cField As System.Nullable(Of Date)
        
        Private bposvc_start__cFieldSpecified As Boolean
        
        Private bposvc_start_pre__cField As System.Nullable(Of Date)
        
        Private bposvc_start_pre__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Numeric value sent as xs:double; when a whole number is needed, CInt rounds halves to
        ''' the even neighbour, so 2.5 becomes 2 while 3.5 becomes 4.
        ''' </summary>
        Private bposvc_use__cField As System.Nullable(Of Double)
        
        Private bposvc_use__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable(Of Double) with its Specified flag; cancel_penalty_label__cField further down
        ''' is a separate string and is not derived from this number by any code in this class.
        ''' </summary>
        Private cancel_penalty__cField As System.Nullable(Of Double)
        
        Private cancel_penalty__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Label strings like this one carry no Specified flag, so leaving them Nothing still emits
        ''' a nil element on every serialization of the record.
        ''' </summary>
        Private cancel_penalty_label__cField As String
        
        Private cancel_remaining__cField As String
        
        Private cancel_status__cField As String
        
        ''' <summary>
        ''' Numeric value whose Specified flag starts False; a record built in code and sent without
        ''' setting that flag omits this element even when the value is non-zero.
        ''' </summary>
        Private cust_billing__cField As System.Nullable(Of Double)
        
        Private cust_billing__cFieldSpecified As Boolean
        
        Private customer_id__cField As String
        
        ''' <summary>
        ''' Date-only field; like the other xs:date values here, it reads back with a midnight time
        ''' and DateTimeKind left as the serializer sets it, so comparisons should use the .Date
        ''' part.
        ''' </summary>
        Private daigaehinnouhinbi__cField As System.Nullable(Of Date)
        
        Private daigaehinnouhinbi__cFieldSpecified As Boolean
        
        Private denpyoNo__cField As String
        
        Private denwabangou__cField As String
        
        ''' <summary>
        ''' Date-only value, stored separately from the penalty numbers that follow; nothing in this
        ''' class checks them against each other.
        ''' </summary>
        Private failure_lost_date__cField As System.Nullable(Of Date)
        
        Private failure_lost_date__cFieldSpecified As Boolean
        
        Private failure_penalty_c__cField As System.Nullable(Of Double)
        
        Private failure_penalty_c__cFieldSpecified As Boolean
        
        Private failure_penalty_label__cField As String
        
        Private failure_penalty_rpt__cField As System.Nullable(Of Double)
        
        Private failure_penalty_rpt__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date-only value paired with a Specified flag; reading a response that omits the element
        ''' leaves both the value Nothing and the flag False.
        ''' </summary>
        Private henkyakubi__cField As System.Nullable(Of Date)
        
        Private henkyakubi__cFieldSpecified As Boolean
        
        Private henkyakuyoteibi__cField As System.Nullable(Of Date)
        
        Private henkyakuyoteibi__cFieldSpecified As Boolean
        
        Private kaiyakuyoteibi__cField As System.Nullable(Of Date)
        
        Private kaiyakuyoteibi__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable(Of Boolean); in VB, Not applied to Nothing yields Nothing, so negating an unset
        ''' value does not give True.
        ''' </summary>
        Private kddiyobiki__cField As System.Nullable(Of Boolean)
        
        Private kddiyobiki__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Numeric value carried as xs:double even if callers only ever store whole numbers; 3 is
        ''' written as 3 and read back as the Double 3.0.
        ''' </summary>
        Private keikagessu__cField As System.Nullable(Of Double)
        
        Private keikagessu__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Numeric value with its own Specified flag; the serializer treats it independently of
        ''' keikagessu__cField above.
        ''' </summary>
        Private keiyakukikan__cField As System.Nullable(Of Double)
        
        Private keiyakukikan__cFieldSpecified As Boolean
        
        Private kishu__cField As String
        
        Private kokyakumei__cField As String
        
        ''' <summary>
        ''' Related record object of type kokyaku__c for the id in kokyakumei__cField; a response
        ''' can fill one without the other, so callers should not assume both are set.
        ''' </summary>
        Private kokyakumei__rField As kokyaku__c
        
        Private koukanmaeMEID__cField As String
        
        ''' <summary>
        ''' Points at another record of this same class, so records can nest inside each other.
        ''' XmlSerializer has no cycle handling: a record that reaches itself through this or
        ''' shurimaeMEID__rField makes serialization fail with a circular-reference error.
        ''' </summary>
        Private koukanmaeMEID__rField As tanmatujyoho__c
        
        ''' <summary>
        ''' Child-record query results, distinct from the single related record in
        ''' koukanmaeMEID__rField; it stays Nothing unless the incoming XML includes the element.
        ''' </summary>
        Private koukanmae__rField As QueryResult
        
        Private kris_ac__cField As String
        
        ''' <summary>
        ''' Typed as billing_cd__c, the same identifier as the string property billing_cd__c of this
        ''' class; the As clause makes it the type here.
        ''' </summary>
        Private kris_ac__rField As billing_cd__c
        
        ''' <summary>
        ''' Date-only value with its own flag, independent of henkyakubi__cField; the two can be set
        ''' and sent separately.
        ''' </summary>
        Private logi_henkyakubi__cField As System.Nullable(Of Date)
        
        Private logi_henkyakubi__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' The c2 and c numeric fields are separate members with separate Specified flags; setting
        ''' one does not touch the other.
        ''' </summary>
        Private lost_penalty_c2__cField As System.Nullable(Of Double)
        
        Private lost_penalty_c2__cFieldSpecified As Boolean
        
        Private lost_penalty_c2_label__cField As String
        
        Private lost_penalty_c__cField As System.Nullable(Of Double)
        
        Private lost_penalty_c__cFieldSpecified As Boolean
        
        Private lost_penalty_label__cField As String
        
        Private lost_penalty_rpt__cField As System.Nullable(Of Double)
        
        Private lost_penalty_rpt__cFieldSpecified As Boolean
        
        Private nouhinbi__cField As System.Nullable(Of Date)
        
        Private nouhinbi__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable(Of Boolean) with Specified partner; the preMonth fields that follow are each
        ''' stored and flagged on their own, with no code here keeping them consistent.
        ''' </summary>
        Private preMonthCancellation__cField As System.Nullable(Of Boolean)
        
        Private preMonthCancellation__cFieldSpecified As Boolean
        
        Private preMonthFailureLost__cField As System.Nullable(Of Boolean)
        
        Private preMonthFailureLost__cFieldSpecified As Boolean
        
        Private preMonthStart__cField As System.Nullable(Of Boolean)
        
        Private preMonthStart__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date-only value; paired with preMonth_last__cField below, but no code in this class
        ''' checks that one is earlier than the other.
        ''' </summary>
        Private preMonth_1st__cField As System.Nullable(Of Date)
        
        Private preMonth_1st__cFieldSpecified As Boolean
        
        Private preMonth_last__cField As System.Nullable(Of Date)
        
        Private preMonth_last__cFieldSpecified As Boolean
        
        Private preMonth_notReturn__cField As System.Nullable(Of Boolean)
        
        Private preMonth_notReturn__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date-only value with Specified partner, written as xs:date.
        ''' </summary>
        Private rentalSyuryoYoteibi__cField As System.Nullable(Of Date)
        
        Private rentalSyuryoYoteibi__cFieldSpecified As Boolean
        
        Private rental_tanka__cField As String
        
        ''' <summary>
        ''' Related tanka__c object for the id in rental_tanka__cField; the same target type is also
        ''' used by bposvc__rField and bposvc_pre__rField, each holding its own reference.
        ''' </summary>
        Private rental_tanka__rField As tanka__c
        
        ''' <summary>
        ''' The rpt-prefixed numeric fields are ordinary Nullable(Of Double) values with Specified
        ''' flags; this class does not compute them from other fields.
        ''' </summary>
        Private rptAnshinCharge__cField As System.Nullable(Of Double)
        
        Private rptAnshinCharge__cFieldSpecified As Boolean
        
        Private rptAnshinEntry__cField As String
        
        Private rptBillingMonthLabel__cField As String
        
        Private rptCancel_penalty__cField As System.Nullable(Of Double)
        
        Private rptCancel_penalty__cFieldSpecified As Boolean
        
        Private rptCharge__cField As System.Nullable(Of Double)
        
        Private rptCharge__cFieldSpecified As Boolean
        
        Private rptFailurePenalty__cField As System.Nullable(Of Double)
        
        Private rptFailurePenalty__cFieldSpecified As Boolean
        
        Private rptLostPenalty__cField As System.Nullable(Of Double)
        
        Private rptLostPenalty__cFieldSpecified As Boolean
        
        Private rptNotReturnPenalty__cField As System.Nullable(Of Double)
        
        Private rptNotReturnPenalty__cFieldSpecified As Boolean
        
        Private rptOpCancelPenalty__cField As System.Nullable(Of Double)
        
        Private rptOpCancelPenalty__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable(Of Boolean) among the numeric rpt fields; like them it needs its Specified flag
        ''' set to be written.
        ''' </summary>
        Private rptOptionChange__cField As System.Nullable(Of Boolean)
        
        Private rptOptionChange__cFieldSpecified As Boolean
        
        Private rptStatus__cField As String
        
        ''' <summary>
        ''' Numeric value sent as xs:double with its own Specified flag.
        ''' </summary>
        Private sairentarukaisu__cField As System.Nullable(Of Double)
        
        Private sairentarukaisu__cFieldSpecified As Boolean
        
        Private shukkobi__cField As System.Nullable(Of Date)
        
        Private shukkobi__cFieldSpecified As Boolean
        
        Private shurikanryobi__cField As System.Nullable(Of Date)
        
        Private shurikanryobi__cFieldSpecified As Boolean
        
        Private shurimaeMEID__cField As String
        
        ''' <summary>
        ''' Second self-reference to this class, alongside koukanmaeMEID__rField; the same no-cycle
        ''' rule applies when the record is serialized.
        ''' </summary>
        Private shurimaeMEID__rField As tanmatujyoho__c
        
        ''' <summary>
        ''' Child-record results for the shurimae relationship, separate from the single record in
        ''' shurimaeMEID__rField.
        ''' </summary>
        Private shurimae__rField As QueryResult
        
        Private spare_changed__cField As System.Nullable(Of Date)
        
        Private spare_changed__cFieldSpecified As Boolean
        
        Private status__cField As String
        
        ''' <summary>
        ''' Backing field for the tanka__c property, a Nullable(Of Double); the type tanka__c used
        ''' elsewhere in this class is a different thing with the same name.
        ''' </summary>
        Private tanka__cField As System.Nullable(Of Double)
        
        Private tanka__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Separate numeric value with its own flag; upd_tanka_c__cField further down is also
        ''' independent, and no code here copies between them.
        ''' </summary>
        Private tanka_c__cField As System.Nullable(Of Double)
        
        Private tanka_c__cFieldSpecified As Boolean
        
        Private tanka_label__cField As String
        
        ''' <summary>
        ''' Child-record results of this same record type; nested records in it can again hold their
        ''' own QueryResults, so deep responses build deep object graphs.
        ''' </summary>
        Private tanmatujyohos__rField As QueryResult
        
        Private tanmatushurui__cField As String
        
        Private tanmatushurui_kakunin__cField As String
        
        Private tokki__cField As String
        
        ''' <summary>
        ''' Numeric value with Specified partner; its label string below is a separate field that is
        ''' not derived from it here.
        ''' </summary>
        Private unreturnd_device_price__cField As System.Nullable(Of Double)
        
        Private unreturnd_device_price__cFieldSpecified As Boolean
        
        Private unreturnd_device_price_label__cField As String
        
        ''' <summary>
        ''' Numeric value with its own Specified flag, separate from tanka_c__cField.
        ''' </summary>
        Private upd_tanka_c__cField As System.Nullable(Of Double)
        
        Private upd_tanka_c__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last value field of the class; sent as xs:double, so a control number stored here is a
        ''' Double and larger integers beyond 2^53 lose exactness.
        ''' </summary>
        Private yobiki_ctrlno__cField As System.Nullable(Of Double)
        
        Private yobiki_ctrlno__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlElement Order 0 places this element first among this class's elements; base-class
        ''' sObject elements are written before it. Once any member uses Order, every serialized
        ''' member must, or building the serializer throws InvalidOperationException, so a new
        ''' property needs its own Order number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' Returns the stored QueryResult reference itself, not a copy, so changes to its
                ' contents through the returned object change this record.
                Return Me.AttachedContentDocumentsField
            End Get
            Set
                ' The value is stored before the notification is raised, so a listener that reads
                ' the property back during the notification sees the new value.
                Me.AttachedContentDocumentsField = value
                ' There is no equality check, so assigning the same QueryResult again still raises
                ' a notification with this property's name.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps this element directly after AttachedContentDocuments; reordering Order
        ''' values changes the element sequence in every message built from this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Attachments() As QueryResult
            Get
                Return Me.AttachmentsField
            End Get
            Set
                Me.AttachmentsField = value
                Me.RaisePropertyChanged("Attachments")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable(Of Double) with IsNullable True. Worked cases: value 5 with
        ''' BPO_price__cSpecified True writes 5; Nothing with the flag True writes a nil element;
        ''' any value with the flag False writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property BPO_price__c() As System.Nullable(Of Double)
            Get
                ' Returns Nothing when no value was set or read, so callers must check HasValue
                ' before using .Value, which throws on Nothing.
                Return Me.BPO_price__cField
            End Get
            Set
                ' Setting the value does not set BPO_price__cSpecified, so assigning 5 here alone
                ' leaves the element out of the next outgoing message.
                Me.BPO_price__cField = value
                Me.RaisePropertyChanged("BPO_price__c")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore stops the flag from being written as an element; XmlSerializer instead finds
        ''' it by the name BPO_price__c plus Specified, so renaming either property breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BPO_price__cSpecified() As Boolean
            Get
                ' Reads False on a new instance and after reading XML that lacked the element,
                ' which is how callers tell "not sent" apart from a value.
                Return Me.BPO_price__cFieldSpecified
            End Get
            Set
                ' Raises its own notification separately from the value setter, so setting value
                ' and flag raises two notifications in the order they are assigned.
                Me.BPO_price__cFieldSpecified = value
                Me.RaisePropertyChanged("BPO_price__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property CombinedAttachments() As QueryResult
            Get
                Return Me.CombinedAttachmentsField
            End Get
            Set
                Me.CombinedAttachmentsField = value
                Me.RaisePropertyChanged("CombinedAttachments")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 User element; it is written in full, nested fields included, whenever it holds
        ''' an object, and as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CreatedBy() As User
            Get
                Return Me.CreatedByField
            End Get
            Set
                Me.CreatedByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        ''' <summary>
        ''' String id written at Order 5, directly after the CreatedBy object at Order 4; the two
        ''' are not synchronised by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CreatedById() As String
            Get
                Return Me.CreatedByIdField
            End Get
            Set
                Me.CreatedByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 element with no DataType, so it is written as xs:dateTime including the time of
        ''' day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.CreatedDateField
            End Get
            Set
                Me.CreatedDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Specified flag for CreatedDate; only when it is True is CreatedDate written at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.CreatedDateFieldSpecified
            End Get
            Set
                Me.CreatedDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String property at Order 7; as a reference type it has no Specified flag, so Nothing
        ''' always produces a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property ExternalId_MEID__c() As String
            Get
                Return Me.ExternalId_MEID__cField
            End Get
            Set
                Me.ExternalId_MEID__cField = value
                Me.RaisePropertyChanged("ExternalId_MEID__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property FeedSubscriptionsForEntity() As QueryResult
            Get
                Return Me.FeedSubscriptionsForEntityField
            End Get
            Set
                Me.FeedSubscriptionsForEntityField = value
                Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property Histories() As QueryResult
            Get
                Return Me.HistoriesField
            End Get
            Set
                Me.HistoriesField = value
                Me.RaisePropertyChanged("Histories")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 Boolean. With IsDeletedSpecified False the element is left out even if
        ''' IsDeleted holds False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.IsDeletedField
            End Get
            Set
                Me.IsDeletedField = value
                Me.RaisePropertyChanged("IsDeleted")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for IsDeleted; the serializer sets it to True on reading whenever the IsDeleted
        ''' element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsDeletedSpecified() As Boolean
            Get
                Return Me.IsDeletedFieldSpecified
            End Get
            Set
                Me.IsDeletedFieldSpecified = value
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property KUIC__c() As String
            Get
                Return Me.KUIC__cField
            End Get
            Set
                Me.KUIC__cField = value
                Me.RaisePropertyChanged("KUIC__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.LastModifiedByField
            End Get
            Set
                Me.LastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.LastModifiedByIdField
            End Get
            Set
                Me.LastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14 dateTime value paired with LastModifiedDateSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.LastModifiedDateField
            End Get
            Set
                Me.LastModifiedDateField = value
                Me.RaisePropertyChanged("LastModifiedDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastModifiedDateSpecified() As Boolean
            Get
                Return Me.LastModifiedDateFieldSpecified
            End Get
            Set
                Me.LastModifiedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastModifiedDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property LastReferencedDate() As System.Nullable(Of Date)
            Get
                Return Me.LastReferencedDateField
            End Get
            Set
                Me.LastReferencedDateField = value
                Me.RaisePropertyChanged("LastReferencedDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastReferencedDateSpecified() As Boolean
            Get
                Return Me.LastReferencedDateFieldSpecified
            End Get
            Set
                Me.LastReferencedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastReferencedDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property LastViewedDate() As System.Nullable(Of Date)
            Get
                Return Me.LastViewedDateField
            End Get
            Set
                Me.LastViewedDateField = value
                Me.RaisePropertyChanged("LastViewedDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastViewedDateSpecified() As Boolean
            Get
                Return Me.LastViewedDateFieldSpecified
            End Get
            Set
                Me.LastViewedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastViewedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17 string; reference-typed members like this one are always emitted, either with
        ''' text or as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property Notes() As QueryResult
            Get
                Return Me.NotesField
            End Get
            Set
                Me.NotesField = value
                Me.RaisePropertyChanged("Notes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property NotesAndAttachments() As QueryResult
            Get
                Return Me.NotesAndAttachmentsField
            End Get
            Set
                Me.NotesAndAttachmentsField = value
                Me.RaisePropertyChanged("NotesAndAttachments")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property ProcessInstances() As QueryResult
            Get
                Return Me.ProcessInstancesField
            End Get
            Set
                Me.ProcessInstancesField = value
                Me.RaisePropertyChanged("ProcessInstances")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property ProcessSteps() As QueryResult
            Get
                Return Me.ProcessStepsField
            End Get
            Set
                Me.ProcessStepsField = value
                Me.RaisePropertyChanged("ProcessSteps")
            End Set
        End Property
        
        ''' <summary>
        ''' Lookup id string at Order 22, written before its related object Rentalitem__r at Order
        ''' 23.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property Rentalitem__c() As String
            Get
                Return Me.Rentalitem__cField
            End Get
            Set
                Me.Rentalitem__cField = value
                Me.RaisePropertyChanged("Rentalitem__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 23 related record object; its whole nested content is serialized under this
        ''' element when it is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property Rentalitem__r() As Rentalitem__c
            Get
                Return Me.Rentalitem__rField
            End Get
            Set
                Me.Rentalitem__rField = value
                Me.RaisePropertyChanged("Rentalitem__r")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 24 dateTime value; needs SystemModstampSpecified set to True to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.SystemModstampField
            End Get
            Set
                Me.SystemModstampField = value
                Me.RaisePropertyChanged("SystemModstamp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SystemModstampSpecified() As Boolean
            Get
                Return Me.SystemModstampFieldSpecified
            End Get
            Set
                Me.SystemModstampFieldSpecified = value
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 25 nested UserRecordAccess object, written as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                Return Me.UserRecordAccessField
            End Get
            Set
                Me.UserRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 26 Nullable(Of Boolean); anshin_op__cSpecified must be True for the element to be
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property anshin_op__c() As System.Nullable(Of Boolean)
            Get
                Return Me.anshin_op__cField
            End Get
            Set
                Me.anshin_op__cField = value
                Me.RaisePropertyChanged("anshin_op__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anshin_op__cSpecified() As Boolean
            Get
                Return Me.anshin_op__cFieldSpecified
            End Get
            Set
                Me.anshin_op__cFieldSpecified = value
                Me.RaisePropertyChanged("anshin_op__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" makes this an xs:date element at Order 27, so only the year, month and
        ''' day are written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=27)>  _
        Public Property anshin_op_start__c() As System.Nullable(Of Date)
            Get
                Return Me.anshin_op_start__cField
            End Get
            Set
                Me.anshin_op_start__cField = value
                Me.RaisePropertyChanged("anshin_op_start__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anshin_op_start__cSpecified() As Boolean
            Get
                Return Me.anshin_op_start__cFieldSpecified
            End Get
            Set
                Me.anshin_op_start__cFieldSpecified = value
                Me.RaisePropertyChanged("anshin_op_start__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 28 xs:date element, paired with anshinop_avail_date__cSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=28)>  _
        Public Property anshinop_avail_date__c() As System.Nullable(Of Date)
            Get
                Return Me.anshinop_avail_date__cField
            End Get
            Set
                Me.anshinop_avail_date__cField = value
                Me.RaisePropertyChanged("anshinop_avail_date__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anshinop_avail_date__cSpecified() As Boolean
            Get
                Return Me.anshinop_avail_date__cFieldSpecified
            End Get
            Set
                Me.anshinop_avail_date__cFieldSpecified = value
                Me.RaisePropertyChanged("anshinop_avail_date__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 29 Nullable(Of Boolean) with its Specified partner just below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property anshinop_available__c() As System.Nullable(Of Boolean)
            Get
                Return Me.anshinop_available__cField
            End Get
            Set
                Me.anshinop_available__cField = value
                Me.RaisePropertyChanged("anshinop_available__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anshinop_available__cSpecified() As Boolean
            Get
                Return Me.anshinop_available__cFieldSpecified
            End Get
            Set
                Me.anshinop_available__cFieldSpecified = value
                Me.RaisePropertyChanged("anshinop_available__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=30)>  _
        Public Property anshinop_use_date__c() As System.Nullable(Of Date)
            Get
                Return Me.anshinop_use_date__cField
            End Get
            Set
                Me.anshinop_use_date__cField = value
                Me.RaisePropertyChanged("anshinop_use_date__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anshinop_use_date__cSpecified() As Boolean
            Get
                Return Me.anshinop_use_date__cFieldSpecified
            End Get
            Set
                Me.anshinop_use_date__cFieldSpecified = value
                Me.RaisePropertyChanged("anshinop_use_date__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 31 xs:date element; the bat_change date properties that follow are each separate
        ''' elements with their own flags, at Orders 33 to 35.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=31)>  _
        Public Property bat_change_avail_date__c() As System.Nullable(Of Date)
            Get
                Return Me.bat_change_avail_date__cField
            End Get
            Set
                Me.bat_change_avail_date__cField = value
                Me.RaisePropertyChanged("bat_change_avail_date__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bat_change_avail_date__cSpecified() As Boolean
            Get
                Return Me.bat_change_avail_date__cFieldSpecified
            End Get
            Set
                Me.bat_change_avail_date__cFieldSpecified = value
                Me.RaisePropertyChanged("bat_change_avail_date__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property bat_change_available__c() As System.Nullable(Of Boolean)
            Get
                Return Me.bat_change_available__cField
            End Get
            Set
                Me.bat_change_available__cField = value
                Me.RaisePropertyChanged("bat_change_available__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bat_change_available__cSpecified() As Boolean
            Get
                Return Me.bat_change_available__cFieldSpecified
            End Get
            Set
                Me.bat_change_available__cFieldSpecified = value
                Me.RaisePropertyChanged("bat_change_available__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=33)>  _
        Public Property bat_change_fin_date__c() As System.Nullable(Of Date)
            Get
                Return Me.bat_change_fin_date__cField
            End Get
            Set
                Me.bat_change_fin_date__cField = value
                Me.RaisePropertyChanged("bat_change_fin_date__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bat_change_fin_date__cSpecified() As Boolean
            Get
                Return Me.bat_change_fin_date__cFieldSpecified
            End Get
            Set
                Me.bat_change_fin_date__cFieldSpecified = value
                Me.RaisePropertyChanged("bat_change_fin_date__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=34)>  _
        Public Property bat_change_last_date__c() As System.Nullable(Of Date)
            Get
                Return Me.bat_change_last_date__cField
            End Get
            Set
                Me.bat_change_last_date__cField = value
                Me.RaisePropertyChanged("bat_change_last_date__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bat_change_last_date__cSpecified() As Boolean
            Get
                Return Me.bat_change_last_date__cFieldSpecified
            End Get
            Set
                Me.bat_change_last_date__cFieldSpecified = value
                Me.RaisePropertyChanged("bat_change_last_date__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=35)>  _
        Public Property bat_change_req_date__c() As System.Nullable(Of Date)
            Get
                Return Me.bat_change_req_date__cField
            End Get
            Set
                Me.bat_change_req_date__cField = value
                Me.RaisePropertyChanged("bat_change_req_date__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bat_change_req_date__cSpecified() As Boolean
            Get
                Return Me.bat_change_req_date__cFieldSpecified
            End Get
            Set
                Me.bat_change_req_date__cFieldSpecified = value
                Me.RaisePropertyChanged("bat_change_req_date__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 36 xs:double element with Specified partner.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property billingLostPenalty__c() As System.Nullable(Of Double)
            Get
                Return Me.billingLostPenalty__cField
            End Get
            Set
                Me.billingLostPenalty__cField = value
                Me.RaisePropertyChanged("billingLostPenalty__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property billingLostPenalty__cSpecified() As Boolean
            Get
                Return Me.billingLostPenalty__cFieldSpecified
            End Get
            Set
                Me.billingLostPenalty__cFieldSpecified = value
                Me.RaisePropertyChanged("billingLostPenalty__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 37 string property; inside this class a bare billing_cd__c in an expression means
        ''' this property, while in an As clause it names the type used by kris_ac__r.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property billing_cd__c() As String
            Get
                Return Me.billing_cd__cField
            End Get
            Set
                Me.billing_cd__cField = value
                Me.RaisePropertyChanged("billing_cd__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 38 xs:date element; a time part on the assigned Date is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=38)>  _
        Public Property billing_start__c() As System.Nullable(Of Date)
            Get
                Return Me.billing_start__cField
            End Get
            Set
                Me.billing_start__cField = value
                Me.RaisePropertyChanged("billing_start__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property billing_start__cSpecified() As Boolean
            Get
                Return Me.billing_start__cFieldSpecified
            End Get
            Set
                Me.billing_start__cFieldSpecified = value
                Me.RaisePropertyChanged("billing_start__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 39 lookup id, followed at Order 40 by its tanka__c object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
        Public Property bposvc__c() As String
            Get
                Return Me.bposvc__cField
            End Get
            Set
                Me.bposvc__cField = value
                Me.RaisePropertyChanged("bposvc__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 40 related tanka__c object; the property type shares its name with the Double
        ''' property tanka__c, and VB picks the type here because of the As clause.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property bposvc__r() As tanka__c
            Get
                Return Me.bposvc__rField
            End Get
            Set
                Me.bposvc__rField = value
                Me.RaisePropertyChanged("bposvc__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
        Public Property bposvc_c__c() As String
            Get
                Return Me.bposvc_c__cField
            End Get
            Set
                Me.bposvc_c__cField = value
                Me.RaisePropertyChanged("bposvc_c__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 42 related BPO_Price__c object; VB treats BPO_Price__c and BPO_price__c as one
        ''' name, resolved as the type in this As clause.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
        Public Property bposvc_c__r() As BPO_Price__c
            Get
                Return Me.bposvc_c__rField
            End Get
            Set
                Me.bposvc_c__rField = value
                Me.RaisePropertyChanged("bposvc_c__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
        Public Property bposvc_label__c() As String
            Get
                Return Me.bposvc_label__cField
            End Get
            Set
                Me.bposvc_label__cField = value
                Me.RaisePropertyChanged("bposvc_label__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
        Public Property bposvc_pre__c() As String
            Get
                Return Me.bposvc_pre__cField
            End Get
            Set
                Me.bposvc_pre__cField = value
                Me.RaisePropertyChanged("bposvc_pre__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property bposvc_pre__r() As tanka__c
            Get
                Return Me.bposvc_pre__rField
            End Get
            Set
                Me.bposvc_pre__rField = value
                Me.RaisePropertyChanged("bposvc_pre__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property bposvc_pre_c__c() As String
            Get
                Return Me.bposvc_pre_c__cField
            End Get
            Set
                Me.bposvc_pre_c__cField = value
                Me.RaisePropertyChanged("bposvc_pre_c__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 47 related BPO_Price__c object for the id in bposvc_pre_c__c at Order 46.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
        Public Property bposvc_pre_c__r() As BPO_Price__c
            Get
                Return Me.bposvc_pre_c__rField
            End Get
            Set
                Me.bposvc_pre_c__rField = value
                Me.RaisePropertyChanged("bposvc_pre_c__r")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 48 xs:date element; bposvc_start_pre__c at Order 49 is a separate date with its
        ''' own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=48)>  _
        Public Property bposvc_start__c() As System.Nullable(Of Date)
            Get
                Return Me.bposvc_start__cField
            End Get
            Set
                Me.bposvc_start__cField = value
                Me.RaisePropertyChanged("bposvc_start__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bposvc_start__cSpecified() As Boolean
            Get
                Return Me.bposvc_start__cFieldSpecified
            End Get
            Set
                Me.bposvc_start__cFieldSpecified = value
                Me.RaisePropertyChanged("bposvc_start__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=49)>  _
        Public Property bposvc_start_pre__c() As System.Nullable(Of Date)
            Get
                Return Me.bposvc_start_pre__cField
            End Get
            Set
                Me.bposvc_start_pre__cField = value
                Me.RaisePropertyChanged("bposvc_start_pre__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bposvc_start_pre__cSpecified() As Boolean
            Get
                Return Me.bposvc_start_pre__cFieldSpecified
            End Get
            Set
                Me.bposvc_start_pre__cFieldSpecified = value
                Me.RaisePropertyChanged("bposvc_start_pre__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 50 xs:double element; CInt on its value rounds halves to even, so 0.5 becomes 0
        ''' and 1.5 becomes 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
        Public Property bposvc_use__c() As System.Nullable(Of Double)
            Get
                Return Me.bposvc_use__cField
            End Get
            Set
                Me.bposvc_use__cField = value
                Me.RaisePropertyChanged("bposvc_use__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bposvc_use__cSpecified() As Boolean
            Get
                Return Me.bposvc_use__cFieldSpecified
            End Get
            Set
                Me.bposvc_use__cFieldSpecified = value
                Me.RaisePropertyChanged("bposvc_use__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 51 xs:double element; its Specified flag must be True for it to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
        Public Property cancel_penalty__c() As System.Nullable(Of Double)
            Get
                Return Me.cancel_penalty__cField
            End Get
            Set
                Me.cancel_penalty__cField = value
                Me.RaisePropertyChanged("cancel_penalty__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancel_penalty__cSpecified() As Boolean
            Get
                Return Me.cancel_penalty__cFieldSpecified
            End Get
            Set
                Me.cancel_penalty__cFieldSpecified = value
                Me.RaisePropertyChanged("cancel_penalty__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 52 string, always emitted as text or nil since it has no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
        Public Property cancel_penalty_label__c() As String
            Get
                Return Me.cancel_penalty_label__cField
            End Get
            Set
                Me.cancel_penalty_label__cField = value
                Me.RaisePropertyChanged("cancel_penalty_label__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
        Public Property cancel_remaining__c() As String
            Get
                Return Me.cancel_remaining__cField
            End Get
            Set
                Me.cancel_remaining__cField = value
                Me.RaisePropertyChanged("cancel_remaining__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
        Public Property cancel_status__c() As String
            Get
                Return Me.cancel_status__cField
            End Get
            Set
                Me.cancel_status__cField = value
                Me.RaisePropertyChanged("cancel_status__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 55 xs:double element paired with cust_billing__cSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
        Public Property cust_billing__c() As System.Nullable(Of Double)
            Get
                Return Me.cust_billing__cField
            End Get
            Set
                Me.cust_billing__cField = value
                Me.RaisePropertyChanged("cust_billing__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cust_billing__cSpecified() As Boolean
            Get
                Return Me.cust_billing__cFieldSpecified
            End Get
            Set
                Me.cust_billing__cFieldSpecified = value
                Me.RaisePropertyChanged("cust_billing__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
        Public Property customer_id__c() As String
            Get
                Return Me.customer_id__cField
            End Get
            Set
                Me.customer_id__cField = value
                Me.RaisePropertyChanged("customer_id__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 57 xs:date element with Specified partner.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=57)>  _
        Public Property daigaehinnouhinbi__c() As System.Nullable(Of Date)
            Get
                Return Me.daigaehinnouhinbi__cField
            End Get
            Set
                Me.daigaehinnouhinbi__cField = value
                Me.RaisePropertyChanged("daigaehinnouhinbi__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property daigaehinnouhinbi__cSpecified() As Boolean
            Get
                Return Me.daigaehinnouhinbi__cFieldSpecified
            End Get
            Set
                Me.daigaehinnouhinbi__cFieldSpecified = value
                Me.RaisePropertyChanged("daigaehinnouhinbi__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
        Public Property denpyoNo__c() As String
            Get
                Return Me.denpyoNo__cField
            End Get
            Set
                Me.denpyoNo__cField = value
                Me.RaisePropertyChanged("denpyoNo__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
        Public Property denwabangou__c() As String
            Get
                Return Me.denwabangou__cField
            End Get
            Set
                Me.denwabangou__cField = value
                Me.RaisePropertyChanged("denwabangou__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 60 xs:date element; the three penalty members that follow are separate elements at
        ''' Orders 61 to 63.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=60)>  _
        Public Property failure_lost_date__c() As System.Nullable(Of Date)
            Get
                Return Me.failure_lost_date__cField
            End Get
            Set
                Me.failure_lost_date__cField = value
                Me.RaisePropertyChanged("failure_lost_date__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property failure_lost_date__cSpecified() As Boolean
            Get
                Return Me.failure_lost_date__cFieldSpecified
            End Get
            Set
                Me.failure_lost_date__cFieldSpecified = value
                Me.RaisePropertyChanged("failure_lost_date__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
        Public Property failure_penalty_c__c() As System.Nullable(Of Double)
            Get
                Return Me.failure_penalty_c__cField
            End Get
            Set
                Me.failure_penalty_c__cField = value
                Me.RaisePropertyChanged("failure_penalty_c__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property failure_penalty_c__cSpecified() As Boolean
            Get
                Return Me.failure_penalty_c__cFieldSpecified
            End Get
            Set
                Me.failure_penalty_c__cFieldSpecified = value
                Me.RaisePropertyChanged("failure_penalty_c__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=62)>  _
        Public Property failure_penalty_label__c() As String
            Get
                Return Me.failure_penalty_label__cField
            End Get
            Set
                Me.failure_penalty_label__cField = value
                Me.RaisePropertyChanged("failure_penalty_label__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
        Public Property failure_penalty_rpt__c() As System.Nullable(Of Double)
            Get
                Return Me.failure_penalty_rpt__cField
            End Get
            Set
                Me.failure_penalty_rpt__cField = value
                Me.RaisePropertyChanged("failure_penalty_rpt__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property failure_penalty_rpt__cSpecified() As Boolean
            Get
                Return Me.failure_penalty_rpt__cFieldSpecified
            End Get
            Set
                Me.failure_penalty_rpt__cFieldSpecified = value
                Me.RaisePropertyChanged("failure_penalty_rpt__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 64 xs:date element; henkyakuyoteibi__c at Order 65 is a separate date, not checked
        ''' against this one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=64)>  _
        Public Property henkyakubi__c() As System.Nullable(Of Date)
            Get
                Return Me.henkyakubi__cField
            End Get
            Set
                Me.henkyakubi__cField = value
                Me.RaisePropertyChanged("henkyakubi__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property henkyakubi__cSpecified() As Boolean
            Get
                Return Me.henkyakubi__cFieldSpecified
            End Get
            Set
                Me.henkyakubi__cFieldSpecified = value
                Me.RaisePropertyChanged("henkyakubi__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=65)>  _
        Public Property henkyakuyoteibi__c() As System.Nullable(Of Date)
            Get
                Return Me.henkyakuyoteibi__cField
            End Get
            Set
                Me.henkyakuyoteibi__cField = value
                Me.RaisePropertyChanged("henkyakuyoteibi__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property henkyakuyoteibi__cSpecified() As Boolean
            Get
                Return Me.henkyakuyoteibi__cFieldSpecified
            End Get
            Set
                Me.henkyakuyoteibi__cFieldSpecified = value
                Me.RaisePropertyChanged("henkyakuyoteibi__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=66)>  _
        Public Property kaiyakuyoteibi__c() As System.Nullable(Of Date)
            Get
                Return Me.kaiyakuyoteibi__cField
            End Get
            Set
                Me.kaiyakuyoteibi__cField = value
                Me.RaisePropertyChanged("kaiyakuyoteibi__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kaiyakuyoteibi__cSpecified() As Boolean
            Get
                Return Me.kaiyakuyoteibi__cFieldSpecified
            End Get
            Set
                Me.kaiyakuyoteibi__cFieldSpecified = value
                Me.RaisePropertyChanged("kaiyakuyoteibi__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 67 Nullable(Of Boolean) with Specified partner; a VB If on Nothing takes the False
        ''' branch.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
        Public Property kddiyobiki__c() As System.Nullable(Of Boolean)
            Get
                Return Me.kddiyobiki__cField
            End Get
            Set
                Me.kddiyobiki__cField = value
                Me.RaisePropertyChanged("kddiyobiki__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kddiyobiki__cSpecified() As Boolean
            Get
                Return Me.kddiyobiki__cFieldSpecified
            End Get
            Set
                Me.kddiyobiki__cFieldSpecified = value
                Me.RaisePropertyChanged("kddiyobiki__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 68 xs:double element; whole numbers read back as Doubles such as 3.0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
        Public Property keikagessu__c() As System.Nullable(Of Double)
            Get
                Return Me.keikagessu__cField
            End Get
            Set
                Me.keikagessu__cField = value
                Me.RaisePropertyChanged("keikagessu__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property keikagessu__cSpecified() As Boolean
            Get
                Return Me.keikagessu__cFieldSpecified
            End Get
            Set
                Me.keikagessu__cFieldSpecified = value
                Me.RaisePropertyChanged("keikagessu__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
        Public Property keiyakukikan__c() As System.Nullable(Of Double)
            Get
                Return Me.keiyakukikan__cField
            End Get
            Set
                Me.keiyakukikan__cField = value
                Me.RaisePropertyChanged("keiyakukikan__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property keiyakukikan__cSpecified() As Boolean
            Get
                Return Me.keiyakukikan__cFieldSpecified
            End Get
            Set
                Me.keiyakukikan__cFieldSpecified = value
                Me.RaisePropertyChanged("keiyakukikan__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
        Public Property kishu__c() As String
            Get
                Return Me.kishu__cField
            End Get
            Set
                Me.kishu__cField = value
                Me.RaisePropertyChanged("kishu__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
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
        ''' Order 72 related kokyaku__c object for the id in kokyakumei__c at Order 71.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
        Public Property kokyakumei__r() As kokyaku__c
            Get
                Return Me.kokyakumei__rField
            End Get
            Set
                Me.kokyakumei__rField = value
                Me.RaisePropertyChanged("kokyakumei__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=73)>  _
        Public Property koukanmaeMEID__c() As String
            Get
                Return Me.koukanmaeMEID__cField
            End Get
            Set
                Me.koukanmaeMEID__cField = value
                Me.RaisePropertyChanged("koukanmaeMEID__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 74 nested record of this same class; serializing a record that reaches itself
        ''' through here fails with a circular-reference error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=74)>  _
        Public Property koukanmaeMEID__r() As tanmatujyoho__c
            Get
                Return Me.koukanmaeMEID__rField
            End Get
            Set
                Me.koukanmaeMEID__rField = value
                Me.RaisePropertyChanged("koukanmaeMEID__r")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 75 QueryResult, separate from the single record at Order 74.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=75)>  _
        Public Property koukanmae__r() As QueryResult
            Get
                Return Me.koukanmae__rField
            End Get
            Set
                Me.koukanmae__rField = value
                Me.RaisePropertyChanged("koukanmae__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=76)>  _
        Public Property kris_ac__c() As String
            Get
                Return Me.kris_ac__cField
            End Get
            Set
                Me.kris_ac__cField = value
                Me.RaisePropertyChanged("kris_ac__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 77 related object of type billing_cd__c for the id in kris_ac__c at Order 76.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=77)>  _
        Public Property kris_ac__r() As billing_cd__c
            Get
                Return Me.kris_ac__rField
            End Get
            Set
                Me.kris_ac__rField = value
                Me.RaisePropertyChanged("kris_ac__r")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 78 xs:date element with Specified partner.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=78)>  _
        Public Property logi_henkyakubi__c() As System.Nullable(Of Date)
            Get
                Return Me.logi_henkyakubi__cField
            End Get
            Set
                Me.logi_henkyakubi__cField = value
                Me.RaisePropertyChanged("logi_henkyakubi__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property logi_henkyakubi__cSpecified() As Boolean
            Get
                Return Me.logi_henkyakubi__cFieldSpecified
            End Get
            Set
                Me.logi_henkyakubi__cFieldSpecified = value
                Me.RaisePropertyChanged("logi_henkyakubi__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 79 xs:double element; lost_penalty_c__c at Order 81 is a different element with
        ''' its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=79)>  _
        Public Property lost_penalty_c2__c() As System.Nullable(Of Double)
            Get
                Return Me.lost_penalty_c2__cField
            End Get
            Set
                Me.lost_penalty_c2__cField = value
                Me.RaisePropertyChanged("lost_penalty_c2__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lost_penalty_c2__cSpecified() As Boolean
            Get
                Return Me.lost_penalty_c2__cFieldSpecified
            End Get
            Set
                Me.lost_penalty_c2__cFieldSpecified = value
                Me.RaisePropertyChanged("lost_penalty_c2__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=80)>  _
        Public Property lost_penalty_c2_label__c() As String
            Get
                Return Me.lost_penalty_c2_label__cField
            End Get
            Set
                Me.lost_penalty_c2_label__cField = value
                Me.RaisePropertyChanged("lost_penalty_c2_label__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=81)>  _
        Public Property lost_penalty_c__c() As System.Nullable(Of Double)
            Get
                Return Me.lost_penalty_c__cField
            End Get
            Set
                Me.lost_penalty_c__cField = value
                Me.RaisePropertyChanged("lost_penalty_c__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lost_penalty_c__cSpecified() As Boolean
            Get
                Return Me.lost_penalty_c__cFieldSpecified
            End Get
            Set
                Me.lost_penalty_c__cFieldSpecified = value
                Me.RaisePropertyChanged("lost_penalty_c__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=82)>  _
        Public Property lost_penalty_label__c() As String
            Get
                Return Me.lost_penalty_label__cField
            End Get
            Set
                Me.lost_penalty_label__cField = value
                Me.RaisePropertyChanged("lost_penalty_label__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=83)>  _
        Public Property lost_penalty_rpt__c() As System.Nullable(Of Double)
            Get
                Return Me.lost_penalty_rpt__cField
            End Get
            Set
                Me.lost_penalty_rpt__cField = value
                Me.RaisePropertyChanged("lost_penalty_rpt__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lost_penalty_rpt__cSpecified() As Boolean
            Get
                Return Me.lost_penalty_rpt__cFieldSpecified
            End Get
            Set
                Me.lost_penalty_rpt__cFieldSpecified = value
                Me.RaisePropertyChanged("lost_penalty_rpt__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=84)>  _
        Public Property nouhinbi__c() As System.Nullable(Of Date)
            Get
                Return Me.nouhinbi__cField
            End Get
            Set
                Me.nouhinbi__cField = value
                Me.RaisePropertyChanged("nouhinbi__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nouhinbi__cSpecified() As Boolean
            Get
                Return Me.nouhinbi__cFieldSpecified
            End Get
            Set
                Me.nouhinbi__cFieldSpecified = value
                Me.RaisePropertyChanged("nouhinbi__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 85 Nullable(Of Boolean); the preMonth Booleans and dates through Order 90 each
        ''' need their own flag set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=85)>  _
        Public Property preMonthCancellation__c() As System.Nullable(Of Boolean)
            Get
                Return Me.preMonthCancellation__cField
            End Get
            Set
                Me.preMonthCancellation__cField = value
                Me.RaisePropertyChanged("preMonthCancellation__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preMonthCancellation__cSpecified() As Boolean
            Get
                Return Me.preMonthCancellation__cFieldSpecified
            End Get
            Set
                Me.preMonthCancellation__cFieldSpecified = value
                Me.RaisePropertyChanged("preMonthCancellation__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=86)>  _
        Public Property preMonthFailureLost__c() As System.Nullable(Of Boolean)
            Get
                Return Me.preMonthFailureLost__cField
            End Get
            Set
                Me.preMonthFailureLost__cField = value
                Me.RaisePropertyChanged("preMonthFailureLost__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preMonthFailureLost__cSpecified() As Boolean
            Get
                Return Me.preMonthFailureLost__cFieldSpecified
            End Get
            Set
                Me.preMonthFailureLost__cFieldSpecified = value
                Me.RaisePropertyChanged("preMonthFailureLost__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=87)>  _
        Public Property preMonthStart__c() As System.Nullable(Of Boolean)
            Get
                Return Me.preMonthStart__cField
            End Get
            Set
                Me.preMonthStart__cField = value
                Me.RaisePropertyChanged("preMonthStart__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preMonthStart__cSpecified() As Boolean
            Get
                Return Me.preMonthStart__cFieldSpecified
            End Get
            Set
                Me.preMonthStart__cFieldSpecified = value
                Me.RaisePropertyChanged("preMonthStart__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 88 xs:date element, followed by preMonth_last__c at Order 89.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=88)>  _
        Public Property preMonth_1st__c() As System.Nullable(Of Date)
            Get
                Return Me.preMonth_1st__cField
            End Get
            Set
                Me.preMonth_1st__cField = value
                Me.RaisePropertyChanged("preMonth_1st__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preMonth_1st__cSpecified() As Boolean
            Get
                Return Me.preMonth_1st__cFieldSpecified
            End Get
            Set
                Me.preMonth_1st__cFieldSpecified = value
                Me.RaisePropertyChanged("preMonth_1st__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=89)>  _
        Public Property preMonth_last__c() As System.Nullable(Of Date)
            Get
                Return Me.preMonth_last__cField
            End Get
            Set
                Me.preMonth_last__cField = value
                Me.RaisePropertyChanged("preMonth_last__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preMonth_last__cSpecified() As Boolean
            Get
                Return Me.preMonth_last__cFieldSpecified
            End Get
            Set
                Me.preMonth_last__cFieldSpecified = value
                Me.RaisePropertyChanged("preMonth_last__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 90 Nullable(Of Boolean) with Specified partner.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=90)>  _
        Public Property preMonth_notReturn__c() As System.Nullable(Of Boolean)
            Get
                Return Me.preMonth_notReturn__cField
            End Get
            Set
                Me.preMonth_notReturn__cField = value
                Me.RaisePropertyChanged("preMonth_notReturn__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preMonth_notReturn__cSpecified() As Boolean
            Get
                Return Me.preMonth_notReturn__cFieldSpecified
            End Get
            Set
                Me.preMonth_notReturn__cFieldSpecified = value
                Me.RaisePropertyChanged("preMonth_notReturn__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 91 xs:date element paired with rentalSyuryoYoteibi__cSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=91)>  _
        Public Property rentalSyuryoYoteibi__c() As System.Nullable(Of Date)
            Get
                Return Me.rentalSyuryoYoteibi__cField
            End Get
            Set
                Me.rentalSyuryoYoteibi__cField = value
                Me.RaisePropertyChanged("rentalSyuryoYoteibi__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rentalSyuryoYoteibi__cSpecified() As Boolean
            Get
                Return Me.rentalSyuryoYoteibi__cFieldSpecified
            End Get
            Set
                Me.rentalSyuryoYoteibi__cFieldSpecified = value
                Me.RaisePropertyChanged("rentalSyuryoYoteibi__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=92)>  _
        Public Property rental_tanka__c() As String
            Get
                Return Me.rental_tanka__cField
            End Get
            Set
                Me.rental_tanka__cField = value
                Me.RaisePropertyChanged("rental_tanka__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 93 related tanka__c object for the id at Order 92.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=93)>  _
        Public Property rental_tanka__r() As tanka__c
            Get
                Return Me.rental_tanka__rField
            End Get
            Set
                Me.rental_tanka__rField = value
                Me.RaisePropertyChanged("rental_tanka__r")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 94 xs:double element; the rpt properties run through Order 104, and each
        ''' value-typed one has its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=94)>  _
        Public Property rptAnshinCharge__c() As System.Nullable(Of Double)
            Get
                Return Me.rptAnshinCharge__cField
            End Get
            Set
                Me.rptAnshinCharge__cField = value
                Me.RaisePropertyChanged("rptAnshinCharge__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rptAnshinCharge__cSpecified() As Boolean
            Get
                Return Me.rptAnshinCharge__cFieldSpecified
            End Get
            Set
                Me.rptAnshinCharge__cFieldSpecified = value
                Me.RaisePropertyChanged("rptAnshinCharge__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=95)>  _
        Public Property rptAnshinEntry__c() As String
            Get
                Return Me.rptAnshinEntry__cField
            End Get
            Set
                Me.rptAnshinEntry__cField = value
                Me.RaisePropertyChanged("rptAnshinEntry__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 96 string, written as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=96)>  _
        Public Property rptBillingMonthLabel__c() As String
            Get
                Return Me.rptBillingMonthLabel__cField
            End Get
            Set
                Me.rptBillingMonthLabel__cField = value
                Me.RaisePropertyChanged("rptBillingMonthLabel__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=97)>  _
        Public Property rptCancel_penalty__c() As System.Nullable(Of Double)
            Get
                Return Me.rptCancel_penalty__cField
            End Get
            Set
                Me.rptCancel_penalty__cField = value
                Me.RaisePropertyChanged("rptCancel_penalty__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rptCancel_penalty__cSpecified() As Boolean
            Get
                Return Me.rptCancel_penalty__cFieldSpecified
            End Get
            Set
                Me.rptCancel_penalty__cFieldSpecified = value
                Me.RaisePropertyChanged("rptCancel_penalty__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=98)>  _
        Public Property rptCharge__c() As System.Nullable(Of Double)
            Get
                Return Me.rptCharge__cField
            End Get
            Set
                Me.rptCharge__cField = value
                Me.RaisePropertyChanged("rptCharge__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rptCharge__cSpecified() As Boolean
            Get
                Return Me.rptCharge__cFieldSpecified
            End Get
            Set
                Me.rptCharge__cFieldSpecified = value
                Me.RaisePropertyChanged("rptCharge__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=99)>  _
        Public Property rptFailurePenalty__c() As System.Nullable(Of Double)
            Get
                Return Me.rptFailurePenalty__cField
            End Get
            Set
                Me.rptFailurePenalty__cField = value
                Me.RaisePropertyChanged("rptFailurePenalty__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rptFailurePenalty__cSpecified() As Boolean
            Get
                Return Me.rptFailurePenalty__cFieldSpecified
            End Get
            Set
                Me.rptFailurePenalty__cFieldSpecified = value
                Me.RaisePropertyChanged("rptFailurePenalty__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 100 xs:double element paired with rptLostPenalty__cSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=100)>  _
        Public Property rptLostPenalty__c() As System.Nullable(Of Double)
            Get
                Return Me.rptLostPenalty__cField
            End Get
            Set
                Me.rptLostPenalty__cField = value
                Me.RaisePropertyChanged("rptLostPenalty__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rptLostPenalty__cSpecified() As Boolean
            Get
                Return Me.rptLostPenalty__cFieldSpecified
            End Get
            Set
                Me.rptLostPenalty__cFieldSpecified = value
                Me.RaisePropertyChanged("rptLostPenalty__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=101)>  _
        Public Property rptNotReturnPenalty__c() As System.Nullable(Of Double)
            Get
                Return Me.rptNotReturnPenalty__cField
            End Get
            Set
                Me.rptNotReturnPenalty__cField = value
                Me.RaisePropertyChanged("rptNotReturnPenalty__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rptNotReturnPenalty__cSpecified() As Boolean
            Get
                Return Me.rptNotReturnPenalty__cFieldSpecified
            End Get
            Set
                Me.rptNotReturnPenalty__cFieldSpecified = value
                Me.RaisePropertyChanged("rptNotReturnPenalty__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=102)>  _
        Public Property rptOpCancelPenalty__c() As System.Nullable(Of Double)
            Get
                Return Me.rptOpCancelPenalty__cField
            End Get
            Set
                Me.rptOpCancelPenalty__cField = value
                Me.RaisePropertyChanged("rptOpCancelPenalty__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rptOpCancelPenalty__cSpecified() As Boolean
            Get
                Return Me.rptOpCancelPenalty__cFieldSpecified
            End Get
            Set
                Me.rptOpCancelPenalty__cFieldSpecified = value
                Me.RaisePropertyChanged("rptOpCancelPenalty__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 103 Nullable(Of Boolean) among the rpt numbers; it is written only with its flag
        ''' set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=103)>  _
        Public Property rptOptionChange__c() As System.Nullable(Of Boolean)
            Get
                Return Me.rptOptionChange__cField
            End Get
            Set
                Me.rptOptionChange__cField = value
                Me.RaisePropertyChanged("rptOptionChange__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rptOptionChange__cSpecified() As Boolean
            Get
                Return Me.rptOptionChange__cFieldSpecified
            End Get
            Set
                Me.rptOptionChange__cFieldSpecified = value
                Me.RaisePropertyChanged("rptOptionChange__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=104)>  _
        Public Property rptStatus__c() As String
            Get
                Return Me.rptStatus__cField
            End Get
            Set
                Me.rptStatus__cField = value
                Me.RaisePropertyChanged("rptStatus__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 105 xs:double element; whole values are still sent in double form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=105)>  _
        Public Property sairentarukaisu__c() As System.Nullable(Of Double)
            Get
                Return Me.sairentarukaisu__cField
            End Get
            Set
                Me.sairentarukaisu__cField = value
                Me.RaisePropertyChanged("sairentarukaisu__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sairentarukaisu__cSpecified() As Boolean
            Get
                Return Me.sairentarukaisu__cFieldSpecified
            End Get
            Set
                Me.sairentarukaisu__cFieldSpecified = value
                Me.RaisePropertyChanged("sairentarukaisu__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 106 xs:date element with Specified partner.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=106)>  _
        Public Property shukkobi__c() As System.Nullable(Of Date)
            Get
                Return Me.shukkobi__cField
            End Get
            Set
                Me.shukkobi__cField = value
                Me.RaisePropertyChanged("shukkobi__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shukkobi__cSpecified() As Boolean
            Get
                Return Me.shukkobi__cFieldSpecified
            End Get
            Set
                Me.shukkobi__cFieldSpecified = value
                Me.RaisePropertyChanged("shukkobi__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=107)>  _
        Public Property shurikanryobi__c() As System.Nullable(Of Date)
            Get
                Return Me.shurikanryobi__cField
            End Get
            Set
                Me.shurikanryobi__cField = value
                Me.RaisePropertyChanged("shurikanryobi__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shurikanryobi__cSpecified() As Boolean
            Get
                Return Me.shurikanryobi__cFieldSpecified
            End Get
            Set
                Me.shurikanryobi__cFieldSpecified = value
                Me.RaisePropertyChanged("shurikanryobi__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=108)>  _
        Public Property shurimaeMEID__c() As String
            Get
                Return Me.shurimaeMEID__cField
            End Get
            Set
                Me.shurimaeMEID__cField = value
                Me.RaisePropertyChanged("shurimaeMEID__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 109 nested record of this same class, the second self-reference; the same no-cycle
        ''' rule holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=109)>  _
        Public Property shurimaeMEID__r() As tanmatujyoho__c
            Get
                Return Me.shurimaeMEID__rField
            End Get
            Set
                Me.shurimaeMEID__rField = value
                Me.RaisePropertyChanged("shurimaeMEID__r")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 110 QueryResult, left Nothing after reading unless the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=110)>  _
        Public Property shurimae__r() As QueryResult
            Get
                Return Me.shurimae__rField
            End Get
            Set
                Me.shurimae__rField = value
                Me.RaisePropertyChanged("shurimae__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=111)>  _
        Public Property spare_changed__c() As System.Nullable(Of Date)
            Get
                Return Me.spare_changed__cField
            End Get
            Set
                Me.spare_changed__cField = value
                Me.RaisePropertyChanged("spare_changed__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property spare_changed__cSpecified() As Boolean
            Get
                Return Me.spare_changed__cFieldSpecified
            End Get
            Set
                Me.spare_changed__cFieldSpecified = value
                Me.RaisePropertyChanged("spare_changed__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 112 string, always emitted as text or nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=112)>  _
        Public Property status__c() As String
            Get
                Return Me.status__cField
            End Get
            Set
                Me.status__cField = value
                Me.RaisePropertyChanged("status__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 113 Nullable(Of Double) named tanka__c; a bare tanka__c in an expression inside
        ''' this class refers to this property, not to the tanka__c type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=113)>  _
        Public Property tanka__c() As System.Nullable(Of Double)
            Get
                Return Me.tanka__cField
            End Get
            Set
                Me.tanka__cField = value
                Me.RaisePropertyChanged("tanka__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tanka__cSpecified() As Boolean
            Get
                Return Me.tanka__cFieldSpecified
            End Get
            Set
                Me.tanka__cFieldSpecified = value
                Me.RaisePropertyChanged("tanka__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 114 xs:double element, independent of tanka__c and of upd_tanka_c__c at Order 122.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=114)>  _
        Public Property tanka_c__c() As System.Nullable(Of Double)
            Get
                Return Me.tanka_c__cField
            End Get
            Set
                Me.tanka_c__cField = value
                Me.RaisePropertyChanged("tanka_c__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tanka_c__cSpecified() As Boolean
            Get
                Return Me.tanka_c__cFieldSpecified
            End Get
            Set
                Me.tanka_c__cFieldSpecified = value
                Me.RaisePropertyChanged("tanka_c__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=115)>  _
        Public Property tanka_label__c() As String
            Get
                Return Me.tanka_label__cField
            End Get
            Set
                Me.tanka_label__cField = value
                Me.RaisePropertyChanged("tanka_label__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 116 QueryResult of records of this same class; its nested records can carry
        ''' further QueryResults of their own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=116)>  _
        Public Property tanmatujyohos__r() As QueryResult
            Get
                Return Me.tanmatujyohos__rField
            End Get
            Set
                Me.tanmatujyohos__rField = value
                Me.RaisePropertyChanged("tanmatujyohos__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=117)>  _
        Public Property tanmatushurui__c() As String
            Get
                Return Me.tanmatushurui__cField
            End Get
            Set
                Me.tanmatushurui__cField = value
                Me.RaisePropertyChanged("tanmatushurui__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=118)>  _
        Public Property tanmatushurui_kakunin__c() As String
            Get
                Return Me.tanmatushurui_kakunin__cField
            End Get
            Set
                Me.tanmatushurui_kakunin__cField = value
                Me.RaisePropertyChanged("tanmatushurui_kakunin__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=119)>  _
        Public Property tokki__c() As String
            Get
                Return Me.tokki__cField
            End Get
            Set
                Me.tokki__cField = value
                Me.RaisePropertyChanged("tokki__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 120 xs:double element paired with unreturnd_device_price__cSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=120)>  _
        Public Property unreturnd_device_price__c() As System.Nullable(Of Double)
            Get
                Return Me.unreturnd_device_price__cField
            End Get
            Set
                Me.unreturnd_device_price__cField = value
                Me.RaisePropertyChanged("unreturnd_device_price__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property unreturnd_device_price__cSpecified() As Boolean
            Get
                Return Me.unreturnd_device_price__cFieldSpecified
            End Get
            Set
                Me.unreturnd_device_price__cFieldSpecified = value
                Me.RaisePropertyChanged("unreturnd_device_price__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=121)>  _
        Public Property unreturnd_device_price_label__c() As String
            Get
                Return Me.unreturnd_device_price_label__cField
            End Get
            Set
                Me.unreturnd_device_price_label__cField = value
                Me.RaisePropertyChanged("unreturnd_device_price_label__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 122 xs:double element with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=122)>  _
        Public Property upd_tanka_c__c() As System.Nullable(Of Double)
            Get
                Return Me.upd_tanka_c__cField
            End Get
            Set
                Me.upd_tanka_c__cField = value
                Me.RaisePropertyChanged("upd_tanka_c__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property upd_tanka_c__cSpecified() As Boolean
            Get
                Return Me.upd_tanka_c__cFieldSpecified
            End Get
            Set
                Me.upd_tanka_c__cFieldSpecified = value
                Me.RaisePropertyChanged("upd_tanka_c__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 123 is the highest Order in use; a new element property would take the next free
        ''' number to be written after this one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=123)>  _
        Public Property yobiki_ctrlno__c() As System.Nullable(Of Double)
            Get
                Return Me.yobiki_ctrlno__cField
            End Get
            Set
                Me.yobiki_ctrlno__cField = value
                Me.RaisePropertyChanged("yobiki_ctrlno__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Final Specified flag; like the others it is XmlIgnore'd and paired with yobiki_ctrlno__c
        ''' by name only.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property yobiki_ctrlno__cSpecified() As Boolean
            Get
                ' Returns False until a caller sets it or the serializer reads a yobiki_ctrlno__c
                ' element.
                Return Me.yobiki_ctrlno__cFieldSpecified
            End Get
            Set
                ' Assigning True here while yobiki_ctrlno__c is Nothing makes the next message
                ' carry a nil yobiki_ctrlno__c element.
                Me.yobiki_ctrlno__cFieldSpecified = value
                Me.RaisePropertyChanged("yobiki_ctrlno__cSpecified")
            End Set
        End Property
    End Class
    
End Namespace
