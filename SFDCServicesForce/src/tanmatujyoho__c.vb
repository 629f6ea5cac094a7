' Holds one record of a custom object as a plain data class that XmlSerializer writes to and reads
' from SOAP XML in the enterprise sobject namespace, on top of what it inherits from sObject. Each
' property is a thin wrapper. Its setter stores into a private field and then calls the inherited
' RaisePropertyChanged with the property's name, and its getter returns that field with no
' validation, conversion or cross-field logic. Nullable value properties travel with a Boolean
' Specified flag that decides whether they are sent, while String, QueryResult and related-record
' properties carry no flag. Order fixes the element sequence, and DataType decides whether some
' dates keep their time.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' XmlSerializer takes this type's XML name from the class name, because XmlTypeAttribute sets
''' only the namespace. It takes every element name from the property name, because no
''' XmlElementAttribute below sets ElementName. So renaming the class or any property changes
''' what is sent and what a response is matched against, and that includes changing letter case
''' or an underscore. XML names are case-sensitive, so each name must stay exactly as spelled
''' here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class tanmatujyoho__c
    Inherits sObject
    
    ''' <summary>
    ''' XmlSerializer reads and writes only the public properties below, never these fields.
    ''' Writing a field directly skips the change notification, and for a Nullable value it
    ''' leaves the Specified flag as it was.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    ''' <summary>
    ''' Like every object-typed field in this class, it starts as Nothing, and nothing here ever
    ''' creates a QueryResult for it. Code that walks Attachments after a read must expect Nothing
    ''' whenever the response carried no element or carried it as nil.
    ''' </summary>
    Private attachmentsField As QueryResult
    
    ''' <summary>
    ''' Each Nullable field is paired with a Boolean Specified field, and the two change
    ''' independently. With the flag False, nothing is written. With the flag True and Nothing
    ''' stored, an element marked xsi:nil="true" is written, because IsNullable is True. With
    ''' the flag True and a value stored, that value is written.
    ''' </summary>
    Private bPO_price__cField As System.Nullable(Of Double)
    
    ''' <summary>
    ''' Boolean fields default to False. On a freshly created record, BPO_price__c is therefore not
    ''' written even after a number is stored in it. The flag becomes True only when a caller sets
    ''' it or a read finds the element.
    ''' </summary>
    Private bPO_price__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' CombinedAttachments, Attachments and NotesAndAttachments each have their own field. Nothing
    ''' in this class builds one from the others, so a response can fill one and leave the rest
    ''' Nothing.
    ''' </summary>
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' A Nullable(Of Date) is a value type, so the getter hands out a copy. The stored date changes
    ''' only through the CreatedDate setter, which is also the only path that raises the
    ''' notification for it.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A String has no Specified flag, so whatever it holds is written each time the record is
    ''' serialized. Clearing it to Nothing sends a nil ExternalId_MEID__c element rather than
    ''' leaving the field out of the request.
    ''' </summary>
    Private externalId_MEID__cField As String
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' Holds one of three states: Nothing, True or False. Reading IsDeleted.Value while it is
    ''' Nothing throws InvalidOperationException. GetValueOrDefault returns False in that case,
    ''' which hides the difference between a stored False and no value at all.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held exactly as assigned. No trimming, case change or length check happens between the
    ''' setter and the XML, so any limit on this text is not checked in this class.
    ''' </summary>
    Private kUIC__cField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Name is an ordinary String slot, written at Order 17. A Nothing value still produces a nil
    ''' element, so a request built from this class has no way to leave Name out. A caller that does
    ''' not mean to change it must keep the value it has.
    ''' </summary>
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private rentalitem__cField As String
    
    Private rentalitem__rField As Rentalitem__c
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' The property that reads this field has the same name as its type. In the declaration, the
    ''' name after As is taken as the type. In an expression inside this class, the bare name
    ''' UserRecordAccess finds the property first.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    Private anshin_op__cField As System.Nullable(Of Boolean)
    
    Private anshin_op__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' The full Date, time included, is kept in memory, and the time is dropped only when the value
    ''' is written. Reading anshin_op_start__c before any round trip therefore still shows the time
    ''' the caller stored, which can differ from what was sent.
    ''' </summary>
    Private anshin_op_start__cField As System.Nullable(Of Date)
    
    Private anshin_op_start__cFieldSpecified As Boolean
    
    Private anshinop_avail_date__cField As System.Nullable(Of Date)
    
    Private anshinop_avail_date__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Separate from anshin_op__cField. Both are Nullable(Of Boolean) with their own flags, and
    ''' nothing in this class keeps them consistent with each other.
    ''' </summary>
    Private anshinop_available__cField As System.Nullable(Of Boolean)
    
    Private anshinop_available__cFieldSpecified As Boolean
    
    Private anshinop_use_date__cField As System.Nullable(Of Date)
    
    Private anshinop_use_date__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' bat_change_avail_date__c and bat_change_available__c sit in separate fields. A date here
    ''' says nothing about the Boolean, and each needs its own flag to be sent.
    ''' </summary>
    Private bat_change_avail_date__cField As System.Nullable(Of Date)
    
    Private bat_change_avail_date__cFieldSpecified As Boolean
    
    Private bat_change_available__cField As System.Nullable(Of Boolean)
    
    Private bat_change_available__cFieldSpecified As Boolean
    
    Private bat_change_fin_date__cField As System.Nullable(Of Date)
    
    Private bat_change_fin_date__cFieldSpecified As Boolean
    
    Private bat_change_last_date__cField As System.Nullable(Of Date)
    
    Private bat_change_last_date__cFieldSpecified As Boolean
    
    Private bat_change_req_date__cField As System.Nullable(Of Date)
    
    Private bat_change_req_date__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' A missing amount is Nothing, not zero. In Visual Basic, adding a Nullable Double that is
    ''' Nothing to a number gives Nothing. If billingLostPenalty__c is Nothing,
    ''' billingLostPenalty__c + 500 has no value, so totals must substitute zero explicitly, for
    ''' example with GetValueOrDefault.
    ''' </summary>
    Private billingLostPenalty__cField As System.Nullable(Of Double)
    
    Private billingLostPenalty__cFieldSpecified As Boolean
    
    Private billing_cd__cField As String
    
    Private billing_start__cField As System.Nullable(Of Date)
    
    Private billing_start__cFieldSpecified As Boolean
    
    Private bposvc__cField As String
    
    Private bposvc__rField As tanka__c
    
    Private bposvc_c__cField As String
    
    Private bposvc_c__rField As BPO_Price__c
    
    Private bposvc_label__cField As String
    
    Private bposvc_pre__cField As String
    
    Private bposvc_pre__rField As tanka__c
    
    Private bposvc_pre_c__cField As String
    
    Private bposvc_pre_c__rField As BPO_Price__c
    
    Private bposvc_start__cField As System.Nullable(Of Date)
    
    Private bposvc_start__cFieldSpecified As Boolean
    
    Private bposvc_start_pre__cField As System.Nullable(Of Date)
    
    Private bposvc_start_pre__cFieldSpecified As Boolean
    
    Private bposvc_use__cField As System.Nullable(Of Double)
    
    Private bposvc_use__cFieldSpecified As Boolean
    
    Private cancel_penalty__cField As System.Nullable(Of Double)
    
    Private cancel_penalty__cFieldSpecified As Boolean
    
    Private cancel_penalty_label__cField As String
    
    ''' <summary>
    ''' Held as a String, unlike the Double amounts beside it, so no number parsing or formatting
    ''' happens in this class.
    ''' </summary>
    Private cancel_remaining__cField As String
    
    Private cancel_status__cField As String
    
    Private cust_billing__cField As System.Nullable(Of Double)
    
    Private cust_billing__cFieldSpecified As Boolean
    
    Private customer_id__cField As String
    
    Private daigaehinnouhinbi__cField As System.Nullable(Of Date)
    
    Private daigaehinnouhinbi__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as text, as is denwabangou__cField below. Leading zeros, hyphens and other characters
    ''' survive exactly as given, because nothing converts either value to a number.
    ''' </summary>
    Private denpyoNo__cField As String
    
    Private denwabangou__cField As String
    
    Private failure_lost_date__cField As System.Nullable(Of Date)
    
    Private failure_lost_date__cFieldSpecified As Boolean
    
    Private failure_penalty_c__cField As System.Nullable(Of Double)
    
    Private failure_penalty_c__cFieldSpecified As Boolean
    
    Private failure_penalty_label__cField As String
    
    Private failure_penalty_rpt__cField As System.Nullable(Of Double)
    
    Private failure_penalty_rpt__cFieldSpecified As Boolean
    
    Private henkyakubi__cField As System.Nullable(Of Date)
    
    Private henkyakubi__cFieldSpecified As Boolean
    
    Private henkyakuyoteibi__cField As System.Nullable(Of Date)
    
    Private henkyakuyoteibi__cFieldSpecified As Boolean
    
    Private kaiyakuyoteibi__cField As System.Nullable(Of Date)
    
    Private kaiyakuyoteibi__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Nullable(Of Boolean). In an If statement, Visual Basic treats Nothing as False, and Not
    ''' Nothing is still Nothing. So both If kddiyobiki__c Then and If Not kddiyobiki__c Then skip
    ''' their body when no value is stored.
    ''' </summary>
    Private kddiyobiki__cField As System.Nullable(Of Boolean)
    
    Private kddiyobiki__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held as Double rather than an integer type, so a whole value such as 12 is written as 12,
    ''' and a fractional value from a response is kept rather than rejected. Converting with CInt
    ''' rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private keikagessu__cField As System.Nullable(Of Double)
    
    Private keikagessu__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like keikagessu__cField, this is a Double with its own flag. The two are stored and sent
    ''' independently, and nothing here derives one from the other or checks one against the other.
    ''' </summary>
    Private keiyakukikan__cField As System.Nullable(Of Double)
    
    Private keiyakukikan__cFieldSpecified As Boolean
    
    Private kishu__cField As String
    
    Private kokyakumei__cField As String
    
    ''' <summary>
    ''' Holds a kokyaku__c object, while kokyakumei__cField holds a String. The object is not looked
    ''' up from the string, and the string is not taken from the object.
    ''' </summary>
    Private kokyakumei__rField As kokyaku__c
    
    Private koukanmaeMEID__cField As String
    
    ''' <summary>
    ''' This field holds a reference to another instance of this same class. The field itself is
    ''' stored as given, and the circular-reference limit applies only when the record is
    ''' written out.
    ''' </summary>
    Private koukanmaeMEID__rField As tanmatujyoho__c
    
    Private koukanmae__rField As QueryResult
    
    Private kris_ac__cField As String
    
    Private kris_ac__rField As billing_cd__c
    
    ''' <summary>
    ''' Separate from henkyakubi__cField. The two date-only values are stored, flagged and written
    ''' independently, and nothing in this class compares them or copies one into the other.
    ''' </summary>
    Private logi_henkyakubi__cField As System.Nullable(Of Date)
    
    Private logi_henkyakubi__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' lost_penalty_c2__cField and lost_penalty_c__cField are two distinct amounts, each with its
    ''' own flag and its own label field. Setting one leaves the other and both labels unchanged.
    ''' </summary>
    Private lost_penalty_c2__cField As System.Nullable(Of Double)
    
    Private lost_penalty_c2__cFieldSpecified As Boolean
    
    Private lost_penalty_c2_label__cField As String
    
    Private lost_penalty_c__cField As System.Nullable(Of Double)
    
    Private lost_penalty_c__cFieldSpecified As Boolean
    
    Private lost_penalty_label__cField As String
    
    ''' <summary>
    ''' Not tied to rptLostPenalty__cField further down. The two have similar names but separate
    ''' fields, separate flags and different Order positions, 83 and 100.
    ''' </summary>
    Private lost_penalty_rpt__cField As System.Nullable(Of Double)
    
    Private lost_penalty_rpt__cFieldSpecified As Boolean
    
    Private nouhinbi__cField As System.Nullable(Of Date)
    
    Private nouhinbi__cFieldSpecified As Boolean
    
    Private preMonthCancellation__cField As System.Nullable(Of Boolean)
    
    Private preMonthCancellation__cFieldSpecified As Boolean
    
    Private preMonthFailureLost__cField As System.Nullable(Of Boolean)
    
    Private preMonthFailureLost__cFieldSpecified As Boolean
    
    Private preMonthStart__cField As System.Nullable(Of Boolean)
    
    Private preMonthStart__cFieldSpecified As Boolean
    
    Private preMonth_1st__cField As System.Nullable(Of Date)
    
    Private preMonth_1st__cFieldSpecified As Boolean
    
    Private preMonth_last__cField As System.Nullable(Of Date)
    
    Private preMonth_last__cFieldSpecified As Boolean
    
    Private preMonth_notReturn__cField As System.Nullable(Of Boolean)
    
    Private preMonth_notReturn__cFieldSpecified As Boolean
    
    Private rentalSyuryoYoteibi__cField As System.Nullable(Of Date)
    
    Private rentalSyuryoYoteibi__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' The String partner of rental_tanka__rField. A caller that assigns a tanka__c object to
    ''' rental_tanka__r must still set this string separately if it should be sent with a value
    ''' rather than as nil.
    ''' </summary>
    Private rental_tanka__cField As String
    
    Private rental_tanka__rField As tanka__c
    
    ''' <summary>
    ''' The rpt amounts are plain Doubles like the others. None of them is computed from the other
    ''' amounts in this class, so each must be set and flagged on its own before it is sent.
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
    
    Private rptOptionChange__cField As System.Nullable(Of Boolean)
    
    Private rptOptionChange__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' rptStatus__cField and status__cField are separate Strings that can hold different text.
    ''' Nothing in this class copies between them.
    ''' </summary>
    Private rptStatus__cField As String
    
    Private sairentarukaisu__cField As System.Nullable(Of Double)
    
    Private sairentarukaisu__cFieldSpecified As Boolean
    
    Private shukkobi__cField As System.Nullable(Of Date)
    
    Private shukkobi__cFieldSpecified As Boolean
    
    Private shurikanryobi__cField As System.Nullable(Of Date)
    
    Private shurikanryobi__cFieldSpecified As Boolean
    
    Private shurimaeMEID__cField As String
    
    ''' <summary>
    ''' A second self-typed slot beside koukanmaeMEID__rField. One record may be assigned to both,
    ''' and since that is not a cycle, it is simply written twice, once under each element.
    ''' </summary>
    Private shurimaeMEID__rField As tanmatujyoho__c
    
    Private shurimae__rField As QueryResult
    
    ''' <summary>
    ''' spare_changed__c is date-only. A value stored at 23:30 is written with the same calendar
    ''' day, not the next, because only the year, month and day leave this record.
    ''' </summary>
    Private spare_changed__cField As System.Nullable(Of Date)
    
    Private spare_changed__cFieldSpecified As Boolean
    
    Private status__cField As String
    
    ''' <summary>
    ''' tanka__cField, tanka_c__cField and upd_tanka_c__cField are three unrelated Double slots,
    ''' each with its own flag. Updating one does not update the others.
    ''' </summary>
    Private tanka__cField As System.Nullable(Of Double)
    
    Private tanka__cFieldSpecified As Boolean
    
    Private tanka_c__cField As System.Nullable(Of Double)
    
    Private tanka_c__cFieldSpecified As Boolean
    
    Private tanka_label__cField As String
    
    ''' <summary>
    ''' The QueryResult read into this field is kept as delivered. This class never adds to, removes
    ''' from or filters its contents.
    ''' </summary>
    Private tanmatujyohos__rField As QueryResult
    
    ''' <summary>
    ''' tanmatushurui__cField and tanmatushurui_kakunin__cField are independent Strings. Nothing
    ''' here compares them or fills one from the other.
    ''' </summary>
    Private tanmatushurui__cField As String
    
    Private tanmatushurui_kakunin__cField As String
    
    ''' <summary>
    ''' Free text stored as given. Characters such as &lt; and &amp; are escaped by XmlSerializer on
    ''' write and come back as the same characters on read.
    ''' </summary>
    Private tokki__cField As String
    
    Private unreturnd_device_price__cField As System.Nullable(Of Double)
    
    Private unreturnd_device_price__cFieldSpecified As Boolean
    
    Private unreturnd_device_price_label__cField As String
    
    Private upd_tanka_c__cField As System.Nullable(Of Double)
    
    Private upd_tanka_c__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' As a Double, this holds whole numbers exactly only up to 9007199254740992, which is 2^53.
    ''' The next one, 9007199254740993, is stored as 9007199254740992. Smaller whole numbers
    ''' round-trip unchanged.
    ''' </summary>
    Private yobiki_ctrlno__cField As System.Nullable(Of Double)
    
    Private yobiki_ctrlno__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' The Order numbers run from 0 to 123 within this class. They fix the order in which
    ''' elements are written, after the members inherited from sObject. Once one member carries
    ''' Order, XmlSerializer requires it on every element member of the class. A new property
    ''' therefore needs its own unused number, or building the serializer throws
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the stored reference as is. There is no lazy creation, so the result stays
            ' Nothing until something assigns the property or a read fills it.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            ' The field is stored before the notification is raised, so anything run from
            ' RaisePropertyChanged already finds the new value. The name passed is a plain
            ' string that must match the property name exactly, and a rename that misses it
            ' still compiles.
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    ''' <summary>
    ''' Reference-typed properties such as this one have no Specified partner. Because
    ''' IsNullable is True, a Nothing value is still written, as an empty element marked
    ''' xsi:nil="true", rather than being left out. On read, Nothing can mean the element was
    ''' absent or that it came back nil, and nothing here tells the two apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            ' Assigning a new QueryResult replaces the whole reference. This record raises a
            ' notification only when the property is reassigned, not when anything inside the
            ' assigned QueryResult changes later.
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so this Double property and the type BPO_Price__c
    ''' are the same identifier to the language. That type is the one held by bposvc_c__r and
    ''' bposvc_pre_c__r, and the two hold unrelated things. XML does not ignore case, so the
    ''' element keeps the lower-case "price" spelled here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property BPO_price__c() As System.Nullable(Of Double)
        Get
            ' Returns the Nullable whether or not BPO_price__cSpecified is True. A value can sit
            ' here unsent while the flag is False, so the getter alone does not show what the next
            ' request will contain.
            Return Me.bPO_price__cField
        End Get
        Set
            Me.bPO_price__cField = value
            ' Every assignment raises the notification, including one that repeats the current
            ' value, because old and new values are never compared.
            Me.RaisePropertyChanged("BPO_price__c")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnoreAttribute keeps this flag out of the XML. XmlSerializer finds the flag by name
    ''' instead, as the value property's name plus "Specified". While the flag is False, the
    ''' BPO_price__c element is left out on write, whatever value it holds. On read, the
    ''' serializer sets the flag True whenever the element appears. Setting BPO_price__c never
    ''' sets this flag, so a caller sending a value must set both.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BPO_price__cSpecified() As Boolean
        Get
            Return Me.bPO_price__cFieldSpecified
        End Get
        Set
            Me.bPO_price__cFieldSpecified = value
            ' Setting a Specified flag raises its own notification, separate from the value's.
            ' A caller that sets both the value and the flag therefore causes two
            ' notifications, in the order of the two assignments.
            Me.RaisePropertyChanged("BPO_price__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 3 puts this element after BPO_price__c (2) and before CreatedBy (4). Moving properties
    ''' around in the source does not change the XML, because only these numbers decide the
    ''' sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    ''' CreatedBy holds a User object and CreatedById holds a string, each in its own field.
    ''' Setting one does not change the other, and a response may fill either, both or neither.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain String. Any text is accepted and sent, with no format or length check in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    ''' No DataType is set here, so this value is written as xs:dateTime and keeps its time of
    ''' day. The zone written follows the Date's Kind. Utc gives a trailing Z, Local gives the
    ''' local offset for that moment, and Unspecified gives no zone at all. LastModifiedDate,
    ''' LastReferencedDate, LastViewedDate and SystemModstamp are written the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' Returns the stored value with the Kind it was given. Nothing here converts it to UTC
            ' or local time before handing it back.
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' A record read from a response keeps this flag True. Reusing that object to build a request
    ''' therefore sends CreatedDate back unless the flag is cleared first. The same holds for every
    ''' other Specified flag that a read set.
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
    ''' Order 7. Like every String here, a Nothing value still produces an element, so this field
    ''' cannot be left out of a request built from this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property ExternalId_MEID__c() As String
        Get
            Return Me.externalId_MEID__cField
        End Get
        Set
            Me.externalId_MEID__cField = value
            Me.RaisePropertyChanged("ExternalId_MEID__c")
        End Set
    End Property
    
    ''' <summary>
    ''' FeedSubscriptionsForEntity is filled only by a read or by a caller's assignment. No code in
    ''' this class queries for it or builds it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' Histories follows the same pattern as the other QueryResult properties. It has no flag, it
    ''' is written as nil when Nothing, and changes made inside the returned object raise no
    ''' notification from this record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' On read, a response with no IsDeleted element leaves this at Nothing and
    ''' IsDeletedSpecified False. A nil element also leaves this at Nothing but sets the flag
    ''' True. Check the flag to tell the two cases apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' Clearing this flag while IsDeleted still holds True or False keeps the value in memory but
    ''' leaves the element out of the next request.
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
    ''' The element is named KUIC__c with this exact capitalization. Because Visual Basic ignores
    ''' case, a new member named kuic__c could not be added beside it, even though XML would treat
    ''' that as a different name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property KUIC__c() As String
        Get
            Return Me.kUIC__cField
        End Get
        Set
            Me.kUIC__cField = value
            Me.RaisePropertyChanged("KUIC__c")
        End Set
    End Property
    
    ''' <summary>
    ''' As with the CreatedBy pair, LastModifiedBy and LastModifiedById are stored separately.
    ''' Nothing here keeps them describing the same user.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
    ''' LastReferencedDate and LastViewedDate are two separate timestamps with separate flags.
    ''' Setting one does not touch the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    ''' Notes is its own QueryResult, separate from NotesAndAttachments, and a response can fill
    ''' either without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    ''' ProcessInstances and ProcessSteps are held in separate fields. Nothing in this class relates
    ''' the contents of one to the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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
    ''' Rentalitem__c and Rentalitem__r are backed by separate fields. Assigning an object to
    ''' Rentalitem__r leaves this string untouched, and the reverse holds too. Each is written
    ''' on its own when set, and the same is true of every __c and __r pair below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property Rentalitem__c() As String
        Get
            Return Me.rentalitem__cField
        End Get
        Set
            Me.rentalitem__cField = value
            Me.RaisePropertyChanged("Rentalitem__c")
        End Set
    End Property
    
    ''' <summary>
    ''' The type Rentalitem__c and the String property Rentalitem__c are the same identifier to
    ''' Visual Basic. Inside this class, a bare Rentalitem__c in an expression finds the String
    ''' property, so code here that means the type needs a qualified name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property Rentalitem__r() As Rentalitem__c
        Get
            Return Me.rentalitem__rField
        End Get
        Set
            Me.rentalitem__rField = value
            Me.RaisePropertyChanged("Rentalitem__r")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp has no DataType, so it keeps its time. The Specified flag below decides
    ''' whether it is sent at all, regardless of the stored value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Returns the stored stamp unchanged. Nothing in this class updates it when other
            ' properties are set, so it reflects only what was assigned or read.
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
    ''' The Order numbers follow the element names in ordinal character order, with capital-initial
    ''' names such as this one (0 to 25) before the lower-case names (26 to 123). A new element
    ''' placed by that same rule would land in the middle and force every later number to shift by
    ''' one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
    ''' A Nullable(Of Boolean) together with its Specified flag gives four outcomes on the wire.
    ''' With the flag False, the element is left out. With the flag True and Nothing stored, a
    ''' nil element is written. With the flag True and True or False stored, that value is
    ''' written. So Nothing and False are not the same request.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property anshin_op__c() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable(Of Boolean). Comparing it with = True yields Nothing,
            ' not False, when no value is stored, and an If statement treats that Nothing as
            ' False.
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
    ''' DataType:="date" makes XmlSerializer write only the year, month and day. The time of day
    ''' is dropped, not rounded, and no conversion to UTC happens first, so the calendar day
    ''' comes from the value as stored. A value read back has its time at midnight. Every
    ''' property below marked DataType:="date" behaves the same way.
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
    ''' Date-only, like anshin_op_start__c. Comparing two such Nullable dates with &lt; yields
    ''' Nothing if either has no value, and an If then takes its Else branch. A missing date
    ''' therefore looks the same as a date that is not earlier.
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
    
    ''' <summary>
    ''' Date-only. Two of these compared with = give Nothing, not True, when both are Nothing, so
    ''' two records that both lack anshinop_use_date__c do not test as equal. Nullable.Equals
    ''' returns True for that case.
    ''' </summary>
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
    
    ''' <summary>
    ''' bat_change_fin_date__c, bat_change_last_date__c and bat_change_req_date__c are three
    ''' separate date-only slots, each with its own flag. Nothing in this class puts them in order
    ''' or checks that one falls before another.
    ''' </summary>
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
    ''' This amount and the other Double amounts below are binary floating point. For example,
    ''' 0.1 + 0.2 gives 0.30000000000000004, so round totals of these penalties and prices
    ''' before comparing or showing them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property billingLostPenalty__c() As System.Nullable(Of Double)
        Get
            ' The setter accepts NaN as readily as any other Double. NaN = NaN is False, so a NaN
            ' stored here never matches itself in an equality test.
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
    ''' billing_cd__c is a String here, and it is also the name of the type held by kris_ac__r.
    ''' The two are unrelated, and nothing in this class fills one from the other.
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
    ''' This is a date-only value, while CreatedDate and the other audit timestamps keep their
    ''' time. To compare the two, take .Date of the timestamp first. Otherwise a timestamp at
    ''' 09:00 on the same day counts as later than this value, which reads back at 00:00.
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
    
    ''' <summary>
    ''' A date placed in billing_start__c is sent only while this flag is True. Leaving the flag
    ''' False after setting a date sends nothing for the field, and no error is raised.
    ''' </summary>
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
    ''' bposvc__c holds text while bposvc__r holds a tanka__c object. The same pattern repeats for
    ''' bposvc_c, bposvc_pre and bposvc_pre_c, giving four independent pairs of a String and a
    ''' tanka__c or BPO_Price__c object.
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
    
    ''' <summary>
    ''' A String beside the four bposvc pairs. Nothing here builds it from any of them, so it keeps
    ''' its old text when they change.
    ''' </summary>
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
    ''' bposvc_start__c is date-only. A time stored here is dropped on write, so 09:00 and 23:59 on
    ''' one day produce the same element text.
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
    
    ''' <summary>
    ''' bposvc_start__c and bposvc_start_pre__c each have their own flag. Setting one date and
    ''' its flag does not send the other date.
    ''' </summary>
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
    ''' XmlSerializer writes a Double without regard to the machine's culture, so the decimal
    ''' separator is always ".". NaN is written as NaN and infinity as INF, both valid for
    ''' xs:double.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property bposvc_use__c() As System.Nullable(Of Double)
        Get
            ' Starts as Nothing. Zero is a distinct value from Nothing, and with the flag True it
            ' is sent as 0 rather than as nil.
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
    ''' Nothing, zero and a positive amount are three different states. With the flag True, they
    ''' send nil, 0 and the number respectively.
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
    ''' This label is a separate String. Nothing in this class keeps it in step with
    ''' cancel_penalty__c, so changing one leaves the other as it was. The same holds for each
    ''' label property that sits beside an amount below.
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
    
    ''' <summary>
    ''' Sent as given. Nothing checks that it agrees with cancel_penalty__c or cancel_status__c.
    ''' </summary>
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
    ''' A Double with no range check. A negative amount is stored and sent as is, so -1200 is
    ''' written as -1200.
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
    
    ''' <summary>
    ''' A String with no link here to kokyakumei__c or kokyakumei__r. Setting any one of them leaves
    ''' the others unchanged.
    ''' </summary>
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
    ''' Date-only, with its flag below. Storing a date without setting that flag sends nothing for
    ''' this field.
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
    ''' Date-only. failure_lost_date__c is stored apart from every amount in this class, and nothing
    ''' here derives a penalty from it.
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
    
    ''' <summary>
    ''' failure_penalty_c__c, failure_penalty_rpt__c and rptFailurePenalty__c are three separate
    ''' Doubles with three separate flags. None is copied or computed from another.
    ''' </summary>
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
    ''' henkyakubi__c, henkyakuyoteibi__c and logi_henkyakubi__c are three independent date-only
    ''' slots. A comparison between any two of them with &lt; gives Nothing when either has no
    ''' value.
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
    
    ''' <summary>
    ''' Plain text, written as nil when Nothing. No lookup is made against any related object.
    ''' </summary>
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
    ''' Order 72 directly follows kokyakumei__c at 71, in line with the ordinal-name order that all
    ''' Order numbers here follow.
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
    
    ''' <summary>
    ''' The String partner of the self-typed koukanmaeMEID__r. Assigning a record there does not
    ''' copy any of its values into this string.
    ''' </summary>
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
    ''' This property's type is this class itself, so one record can carry another nested inside
    ''' it. XmlSerializer follows such links while writing and throws InvalidOperationException
    ''' when it meets a circular reference. Examples are a record assigned to its own
    ''' koukanmaeMEID__r, or two records that point at each other.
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
    ''' This property is a QueryResult, whereas koukanmaeMEID__r holds a single record. The two
    ''' are stored apart, and setting one does not touch the other.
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
    
    ''' <summary>
    ''' The String partner of kris_ac__r. It is sent independently of that object and independently
    ''' of billing_cd__c.
    ''' </summary>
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
    ''' The type held here is billing_cd__c, the same name as the String property billing_cd__c
    ''' above. This property is a separate object slot, and nothing copies between the two.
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
    ''' Date-only. Its time of day is dropped on write like the other date-only values, and its flag
    ''' must be True for it to be sent.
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
    
    ''' <summary>
    ''' A label for lost_penalty_c2__c that is stored apart from it, so the two can disagree after
    ''' either is changed.
    ''' </summary>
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
    
    ''' <summary>
    ''' Like the other amounts, this is Nothing until assigned or read. Nothing in this class totals
    ''' it with rptLostPenalty__c or the other lost-penalty amounts.
    ''' </summary>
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
    
    ''' <summary>
    ''' Date-only, with its own flag. A date set here without the flag stays in memory but does not
    ''' go out.
    ''' </summary>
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
    ''' Each of these Nullable(Of Boolean) properties, preMonthCancellation__c through
    ''' preMonth_notReturn__c, pairs with its own flag. Setting a value to False without setting
    ''' its flag sends nothing at all for it.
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
    
    ''' <summary>
    ''' preMonthFailureLost__c is independent of failure_lost_date__c. Setting the date does not set
    ''' this Boolean, and setting this Boolean does not set the date.
    ''' </summary>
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
    ''' preMonth_1st__c and preMonth_last__c are separate date-only values. The time of day of
    ''' each is dropped on write, and each needs its own Specified flag set before it is sent.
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
    ''' A Nullable(Of Boolean). Because an If statement treats Nothing as False, code testing this
    ''' value cannot tell "not set" from False unless it checks HasValue.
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
    ''' Date-only. A value read back from the element carries midnight as its time, so comparing it
    ''' with Now puts it earlier on that same day.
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
    
    ''' <summary>
    ''' The String partner of rental_tanka__r. The two are sent separately, and the getter returns
    ''' only this text.
    ''' </summary>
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
    ''' rental_tanka__r, bposvc__r and bposvc_pre__r all hold objects of type tanka__c, each in
    ''' its own field. Assigning one object to more than one of them writes it once under each
    ''' element.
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
    ''' rptAnshinCharge__c is an amount with its own flag. rptAnshinEntry__c below is a String and
    ''' is not derived from it.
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
    
    ''' <summary>
    ''' A String that is written on every serialization, as nil when Nothing, since it has no flag.
    ''' </summary>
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
    ''' Text only. No date or month value in this class is formatted into it.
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
    
    ''' <summary>
    ''' Separate from cancel_penalty__c. Both are Doubles with their own flags and Order positions,
    ''' 51 and 97.
    ''' </summary>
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
    
    ''' <summary>
    ''' A Double that starts as Nothing. With its flag True and no value, a nil element is sent
    ''' rather than 0.
    ''' </summary>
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
    
    ''' <summary>
    ''' Separate from failure_penalty_c__c and failure_penalty_rpt__c. Each of the three keeps its
    ''' own value.
    ''' </summary>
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
    ''' As a Nullable Double, adding this to another amount that is Nothing gives Nothing. A sum of
    ''' report amounts must handle missing values explicitly.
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
    
    ''' <summary>
    ''' Not linked to preMonth_notReturn__c or unreturnd_device_price__c. Each is set and flagged on
    ''' its own.
    ''' </summary>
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
    
    ''' <summary>
    ''' Independent of cancel_penalty__c and rptCancel_penalty__c, with its own flag.
    ''' </summary>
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
    ''' A Nullable(Of Boolean) whose flag must be set for it to be sent. With the flag True and
    ''' False stored, an explicit false goes out.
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
    
    ''' <summary>
    ''' A Nothing value here is written as a nil element. No flag exists to omit it.
    ''' </summary>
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
    ''' This property is Double, so a whole number such as 3 is written as "3" with no fraction.
    ''' A value read back may still carry a fraction if the response holds one.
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
    
    ''' <summary>
    ''' The flag for sairentarukaisu__c. While it is False, the number is held but not sent.
    ''' </summary>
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
    ''' Date-only, kept apart from shurikanryobi__c and nouhinbi__c. No ordering between these dates
    ''' is checked here.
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
    
    ''' <summary>
    ''' Date-only. Its time of day is dropped on write, so two values on one day at different times
    ''' are sent identically.
    ''' </summary>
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
    
    ''' <summary>
    ''' The String partner of the self-typed shurimaeMEID__r. Nothing in this class copies it from
    ''' the record assigned there.
    ''' </summary>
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
    ''' This is the same kind of self-typed link as koukanmaeMEID__r. Any chain through
    ''' shurimaeMEID__r or koukanmaeMEID__r that returns to a record already being written makes
    ''' serialization fail.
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
    ''' This is a QueryResult with no Specified partner. When it is Nothing, a nil element is
    ''' written, and when it reads back as Nothing it may have been absent or nil.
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
    
    ''' <summary>
    ''' Date-only, with its own flag. Comparing it with a timestamp that keeps its time needs .Date
    ''' taken first on the timestamp.
    ''' </summary>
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
    ''' A String with no flag, written as nil when Nothing. It is independent of rptStatus__c and
    ''' cancel_status__c.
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
    ''' This Double property shares its name with the type tanka__c, which bposvc__r,
    ''' bposvc_pre__r and rental_tanka__r hold, but the two are unrelated. The getter returns
    ''' only this property's own field, so the number is never read from any of those linked
    ''' objects.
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
    ''' Independent of tanka__c and upd_tanka_c__c. Assigning one of the three leaves the others and
    ''' tanka_label__c unchanged.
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
    
    ''' <summary>
    ''' A label stored beside the tanka amounts but not formatted from any of them. A changed amount
    ''' keeps the old label until this is set too.
    ''' </summary>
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
    ''' The related records arrive here as a single QueryResult. When the element is absent from
    ''' a response, this stays Nothing, and so does a nil element.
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
    
    ''' <summary>
    ''' Text held as given. It is sent whenever the record is serialized, nil when Nothing.
    ''' </summary>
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
    
    ''' <summary>
    ''' Free text with no length check here. Line breaks and other characters are kept as stored and
    ''' escaped as needed on write.
    ''' </summary>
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
    ''' A Double amount that starts as Nothing. A negative or NaN value is stored and sent without
    ''' any check in this class.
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
    
    ''' <summary>
    ''' The amount is sent only while this flag is True. The matching label property,
    ''' unreturnd_device_price_label__c, has no flag and is written whenever a request is
    ''' serialized, as nil when Nothing.
    ''' </summary>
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
    
    ''' <summary>
    ''' Stored apart from unreturnd_device_price__c, so updating the amount leaves this text as it
    ''' was.
    ''' </summary>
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
    ''' Unrelated in this class to tanka__c and tanka_c__c. Nothing reads or writes either of them
    ''' when this is set.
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
    ''' This is the last element, Order 123, so a property added after it would take 124. The
    ''' number must not already be used, or the written sequence becomes ambiguous to
    ''' XmlSerializer and building the serializer fails.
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
    ''' The last Specified flag in the class. Like the others, it starts False, so yobiki_ctrlno__c
    ''' is left out of a new record's request until this is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property yobiki_ctrlno__cSpecified() As Boolean
        Get
            Return Me.yobiki_ctrlno__cFieldSpecified
        End Get
        Set
            Me.yobiki_ctrlno__cFieldSpecified = value
            Me.RaisePropertyChanged("yobiki_ctrlno__cSpecified")
        End Set
    End Property
End Class
