' Defines two XML-serializable record types in the sobject enterprise SOAP namespace:
' ankenjyoho__c, whose properties map one-to-one to XML elements, and ankenjyoho__History, whose
' Parent property points back to an ankenjyoho__c. Every property is a plain get/set over a
' private field, and every setter stores the value and then calls the RaisePropertyChanged member
' reached through sObject with the property's own name. XmlSerializer writes elements in ascending
' Order and, for each nullable value-type property, checks the matching XmlIgnore'd ...Specified
' flag to decide whether the element is written at all. Callers must therefore set a value and its
' Specified flag separately, because neither setter changes the other. Option Strict Off allows
' implicit narrowing conversions and late binding, so conversion errors on the Object-typed values
' surface only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' The XmlType namespace is the one the serializer uses when it names this type, for example in
    ''' an xsi:type attribute, so changing it stops records matching elements in that namespace.
    ''' Serializable lets runtime serialization copy the private fields, Specified flags included.
    ''' DebuggerStepThrough makes the debugger step over every accessor below instead of into it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class ankenjyoho__c
        Inherits sObject
        
        ''' <summary>
        ''' Each private field below backs exactly one public property and holds whatever the setter
        ''' was given, with no trimming or validation. A field that is never set stays Nothing, and
        ''' a Specified flag that is never set stays False.
        ''' </summary>
        Private appro_sche__cField As String
        
        ''' <summary>
        ''' QueryResult fields hold related record sets nested inside this record. While Nothing
        ''' they are still written, as elements marked xsi:nil, because their properties declare
        ''' IsNullable true.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        ''' <summary>
        ''' The value and the flag travel as a pair. The serializer emits Au_Date__c only when
        ''' au_Date__cFieldSpecified is True, so a date stored here while the flag is False never
        ''' reaches the XML.
        ''' </summary>
        Private au_Date__cField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Starts False, so a newly created record sends none of its nullable value-type elements
        ''' until each flag is raised. When the serializer reads a message, it sets the flag to True
        ''' for every element it finds.
        ''' </summary>
        Private au_Date__cFieldSpecified As Boolean
        
        Private charge__cField As String
        
        Private combinedAttachmentsField As QueryResult
        
        Private contract__cField As String
        
        ''' <summary>
        ''' The nested User record and createdByIdField are independent stores. Setting one does not
        ''' fill, clear or check the other, so keeping them consistent is the caller's job.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private cust_Name__cField As String
        
        ''' <summary>
        ''' Holds the related elite__c record alongside the string key in cust_Name__cField. As with
        ''' the other Id and record pairs, the two are set separately.
        ''' </summary>
        Private cust_Name__rField As elite__c
        
        Private deli_Date__cField As System.Nullable(Of Date)
        
        Private deli_Date__cFieldSpecified As Boolean
        
        Private esti_Sts__cField As String
        
        ''' <summary>
        ''' A Nullable Boolean gives three states: True, False and Nothing. Nothing with the flag
        ''' raised is sent as xsi:nil, while a lowered flag sends no element at all.
        ''' </summary>
        Private excluded__cField As System.Nullable(Of Boolean)
        
        Private excluded__cFieldSpecified As Boolean
        
        Private fC_Date__cField As System.Nullable(Of Date)
        
        Private fC_Date__cFieldSpecified As Boolean
        
        Private fC__cField As String
        
        Private fRE__cField As String
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private filing_Man_Date__cField As System.Nullable(Of Date)
        
        Private filing_Man_Date__cFieldSpecified As Boolean
        
        Private historiesField As QueryResult
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Values read from XML are parsed as Double, so whole and fractional numbers land in the
        ''' same type. Under Option Strict Off an assignment to an Integer converts implicitly with
        ''' round-half-to-even, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Private lot_No__cField As System.Nullable(Of Double)
        
        Private lot_No__cFieldSpecified As Boolean
        
        Private man_Sts__cField As String
        
        Private mo_Store__cField As String
        
        Private model__cField As String
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        Private notice__cField As String
        
        Private num_term__cField As System.Nullable(Of Double)
        
        Private num_term__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed as Name rather than User, unlike createdByField and lastModifiedByField, so code
        ''' that handles both creator and owner cannot treat them as the same type.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private prog_Sts__cField As String
        
        Private projectX__cField As String
        
        Private req_Date__cField As System.Nullable(Of Date)
        
        Private req_Date__cFieldSpecified As Boolean
        
        Private req_List__cField As String
        
        Private req_User__cField As String
        
        Private site__cField As String
        
        Private sorting__cField As String
        
        ''' <summary>
        ''' Kept as a String, so unlike the date fields it has no Specified flag, no date parsing
        ''' and no DataType restriction. Whatever text the message carries is stored unchanged.
        ''' </summary>
        Private spec_Date__cField As String
        
        ''' <summary>
        ''' Written as a full xsd dateTime, because its property sets no DataType, so both the date
        ''' and the time of day survive a round trip.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private term_Time__cField As System.Nullable(Of Double)
        
        Private term_Time__cFieldSpecified As Boolean
        
        Private total__cField As System.Nullable(Of Double)
        
        Private total__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' A single nested object rather than a QueryResult, so each record carries at most one
        ''' access entry.
        ''' </summary>
        Private userRecordAccessField As UserRecordAccess
        
        Private work_Sts__cField As String
        
        ''' <summary>
        ''' Declared last and serialized last (Order 51). The property name starts with a lowercase
        ''' letter, and the element name follows that spelling exactly because no ElementName is
        ''' given.
        ''' </summary>
        Private memo__cField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Appro_sche__c() As String
            Get
                ' Getters return the stored field directly, with no default substituted, so an
                ' unset property reads as Nothing.
                Return Me.appro_sche__cField
            End Get
            Set
                ' The field is assigned before the notification is raised, so a handler that reads
                ' the property back sees the new value. There is no equality check, so the
                ' notification fires even when the same value is assigned again; every setter
                ' below behaves the same way.
                Me.appro_sche__cField = value
                ' The name is a string literal kept in step with the property by hand. If the
                ' property is renamed without editing this string, notifications keep reporting
                ' the old name.
                Me.RaisePropertyChanged("Appro_sche__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=3)>  _
        Public Property Au_Date__c() As System.Nullable(Of Date)
            Get
                ' DataType date makes the serializer write only the year-month-day part. A value
                ' holding 14:30 is sent without its time, and a value read back has midnight as
                ' its time.
                Return Me.au_Date__cField
            End Get
            Set
                ' Assigning a value leaves Au_Date__cSpecified unchanged, so a caller sending this
                ' field must also set that flag to True or the element is dropped.
                Me.au_Date__cField = value
                Me.RaisePropertyChanged("Au_Date__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Au_Date__cSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the
                ' Specified suffix on the Au_Date__c name, so the two names must change together.
                Return Me.au_Date__cFieldSpecified
            End Get
            Set
                Me.au_Date__cFieldSpecified = value
                Me.RaisePropertyChanged("Au_Date__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Charge__c() As String
            Get
                ' Reference-type properties such as this String have no Specified flag. Because
                ' IsNullable is true, Nothing is written as an empty element marked xsi:nil
                ' instead of being left out.
                Return Me.charge__cField
            End Get
            Set
                Me.charge__cField = value
                Me.RaisePropertyChanged("Charge__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CombinedAttachments() As QueryResult
            Get
                ' Order values fix element position, so this element is always written after
                ' Charge__c (4) and before Contract__c (6). Once one member uses Order,
                ' XmlSerializer requires it on every serialized member of the class, so a new
                ' property needs its own unique number.
                Return Me.combinedAttachmentsField
            End Get
            Set
                Me.combinedAttachmentsField = value
                Me.RaisePropertyChanged("CombinedAttachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Contract__c() As String
            Get
                Return Me.contract__cField
            End Get
            Set
                Me.contract__cField = value
                Me.RaisePropertyChanged("Contract__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                ' No DataType here, unlike Au_Date__c, so CreatedDate is written as a full
                ' dateTime including the time of day. Its output is gated by CreatedDateSpecified.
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
                ' Setting the flag back to False after a read suppresses the element on the next
                ' write, even though CreatedDate still holds its value.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property Cust_Name__c() As String
            Get
                Return Me.cust_Name__cField
            End Get
            Set
                Me.cust_Name__cField = value
                Me.RaisePropertyChanged("Cust_Name__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property Cust_Name__r() As elite__c
            Get
                ' The nested elite__c record and Cust_Name__c are written as separate elements at
                ' Order 11 and 10. When both are set, both appear in the output.
                Return Me.cust_Name__rField
            End Get
            Set
                Me.cust_Name__rField = value
                Me.RaisePropertyChanged("Cust_Name__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=12)>  _
        Public Property Deli_Date__c() As System.Nullable(Of Date)
            Get
                ' Date-only, like Au_Date__c: the time of day is dropped on output, and the value
                ' is sent only when Deli_Date__cSpecified is True.
                Return Me.deli_Date__cField
            End Get
            Set
                Me.deli_Date__cField = value
                Me.RaisePropertyChanged("Deli_Date__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Deli_Date__cSpecified() As Boolean
            Get
                Return Me.deli_Date__cFieldSpecified
            End Get
            Set
                Me.deli_Date__cFieldSpecified = value
                Me.RaisePropertyChanged("Deli_Date__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Esti_Sts__c() As String
            Get
                Return Me.esti_Sts__cField
            End Get
            Set
                Me.esti_Sts__cField = value
                Me.RaisePropertyChanged("Esti_Sts__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property Excluded__c() As System.Nullable(Of Boolean)
            Get
                ' Nothing here is ambiguous on its own. Excluded__cSpecified shows whether the
                ' read message carried the element as nil (True) or left it out (False).
                Return Me.excluded__cField
            End Get
            Set
                Me.excluded__cField = value
                Me.RaisePropertyChanged("Excluded__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Excluded__cSpecified() As Boolean
            Get
                Return Me.excluded__cFieldSpecified
            End Get
            Set
                Me.excluded__cFieldSpecified = value
                Me.RaisePropertyChanged("Excluded__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=15)>  _
        Public Property FC_Date__c() As System.Nullable(Of Date)
            Get
                ' Same date-only handling and flag pairing as the other DataType date properties.
                ' FC__c, which follows at Order 16, is a separate plain String.
                Return Me.fC_Date__cField
            End Get
            Set
                Me.fC_Date__cField = value
                Me.RaisePropertyChanged("FC_Date__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FC_Date__cSpecified() As Boolean
            Get
                Return Me.fC_Date__cFieldSpecified
            End Get
            Set
                Me.fC_Date__cFieldSpecified = value
                Me.RaisePropertyChanged("FC_Date__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property FC__c() As String
            Get
                Return Me.fC__cField
            End Get
            Set
                Me.fC__cField = value
                Me.RaisePropertyChanged("FC__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property FRE__c() As String
            Get
                Return Me.fRE__cField
            End Get
            Set
                Me.fRE__cField = value
                Me.RaisePropertyChanged("FRE__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=19)>  _
        Public Property Filing_Man_Date__c() As System.Nullable(Of Date)
            Get
                ' The pairing rule applies here too: a value goes out only when
                ' Filing_Man_Date__cSpecified is True, and only its date part is written.
                Return Me.filing_Man_Date__cField
            End Get
            Set
                Me.filing_Man_Date__cField = value
                Me.RaisePropertyChanged("Filing_Man_Date__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Filing_Man_Date__cSpecified() As Boolean
            Get
                Return Me.filing_Man_Date__cFieldSpecified
            End Get
            Set
                Me.filing_Man_Date__cFieldSpecified = value
                Me.RaisePropertyChanged("Filing_Man_Date__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                ' When IsDeleted is Nothing, whether from nil or from a missing element, a VB If
                ' on it takes the False branch, so test HasValue when the difference matters.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                ' A full dateTime, like CreatedDate, so the time is kept;
                ' LastModifiedDateSpecified gates output.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property Lot_No__c() As System.Nullable(Of Double)
            Get
                ' Example: setting Lot_No__c to 12 alone writes no element. Adding
                ' Lot_No__cSpecified = True writes the element with text 12. Setting the value to
                ' Nothing while the flag stays True writes the element as xsi:nil.
                Return Me.lot_No__cField
            End Get
            Set
                Me.lot_No__cField = value
                Me.RaisePropertyChanged("Lot_No__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Lot_No__cSpecified() As Boolean
            Get
                Return Me.lot_No__cFieldSpecified
            End Get
            Set
                Me.lot_No__cFieldSpecified = value
                Me.RaisePropertyChanged("Lot_No__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property Man_Sts__c() As String
            Get
                Return Me.man_Sts__cField
            End Get
            Set
                Me.man_Sts__cField = value
                Me.RaisePropertyChanged("Man_Sts__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property Mo_Store__c() As String
            Get
                Return Me.mo_Store__cField
            End Get
            Set
                Me.mo_Store__cField = value
                Me.RaisePropertyChanged("Mo_Store__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property Model__c() As String
            Get
                Return Me.model__cField
            End Get
            Set
                Me.model__cField = value
                Me.RaisePropertyChanged("Model__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property Name() As String
            Get
                ' A plain String element at Order 29, written as nil when Nothing, with no
                ' Specified flag to suppress it.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property Notice__c() As String
            Get
                Return Me.notice__cField
            End Get
            Set
                Me.notice__cField = value
                Me.RaisePropertyChanged("Notice__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property Num_term__c() As System.Nullable(Of Double)
            Get
                ' A Double, like Lot_No__c and Total__c. The element keeps the lowercase "term"
                ' spelling because the property name is used as written.
                Return Me.num_term__cField
            End Get
            Set
                Me.num_term__cField = value
                Me.RaisePropertyChanged("Num_term__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Num_term__cSpecified() As Boolean
            Get
                Return Me.num_term__cFieldSpecified
            End Get
            Set
                Me.num_term__cFieldSpecified = value
                Me.RaisePropertyChanged("Num_term__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property Owner() As Name
            Get
                ' Owner and OwnerId are written as separate elements at Order 34 and 35, and this
                ' setter does not update OwnerId.
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property OwnerId() As String
            Get
                Return Me.ownerIdField
            End Get
            Set
                Me.ownerIdField = value
                Me.RaisePropertyChanged("OwnerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property ProcessSteps() As QueryResult
            Get
                ' ProcessInstances and ProcessSteps sit at Order 36 and 37, between OwnerId and
                ' Prog_Sts__c. Like every QueryResult here, they are written as nil when unset.
                Return Me.processStepsField
            End Get
            Set
                Me.processStepsField = value
                Me.RaisePropertyChanged("ProcessSteps")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property Prog_Sts__c() As String
            Get
                Return Me.prog_Sts__cField
            End Get
            Set
                Me.prog_Sts__cField = value
                Me.RaisePropertyChanged("Prog_Sts__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
        Public Property ProjectX__c() As String
            Get
                Return Me.projectX__cField
            End Get
            Set
                Me.projectX__cField = value
                Me.RaisePropertyChanged("ProjectX__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=40)>  _
        Public Property Req_Date__c() As System.Nullable(Of Date)
            Get
                ' Date-only, and gated by Req_Date__cSpecified; setting the value alone is not
                ' enough to send it.
                Return Me.req_Date__cField
            End Get
            Set
                Me.req_Date__cField = value
                Me.RaisePropertyChanged("Req_Date__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Req_Date__cSpecified() As Boolean
            Get
                Return Me.req_Date__cFieldSpecified
            End Get
            Set
                Me.req_Date__cFieldSpecified = value
                Me.RaisePropertyChanged("Req_Date__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
        Public Property Req_List__c() As String
            Get
                Return Me.req_List__cField
            End Get
            Set
                Me.req_List__cField = value
                Me.RaisePropertyChanged("Req_List__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
        Public Property Req_User__c() As String
            Get
                Return Me.req_User__cField
            End Get
            Set
                Me.req_User__cField = value
                Me.RaisePropertyChanged("Req_User__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
        Public Property Site__c() As String
            Get
                Return Me.site__cField
            End Get
            Set
                Me.site__cField = value
                Me.RaisePropertyChanged("Site__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
        Public Property Sorting__c() As String
            Get
                Return Me.sorting__cField
            End Get
            Set
                Me.sorting__cField = value
                Me.RaisePropertyChanged("Sorting__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property Spec_Date__c() As String
            Get
                ' No DataType and no Specified flag, since this is a String, so text passes
                ' through unchanged and Nothing becomes a nil element.
                Return Me.spec_Date__cField
            End Get
            Set
                Me.spec_Date__cField = value
                Me.RaisePropertyChanged("Spec_Date__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                ' Carries a full dateTime. With SystemModstampSpecified False, the element is left
                ' out even when a stamp is held.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
        Public Property Term_Time__c() As System.Nullable(Of Double)
            Get
                ' A value of 0 with Term_Time__cSpecified True is written as 0, which the receiver
                ' sees differently from an omitted element.
                Return Me.term_Time__cField
            End Get
            Set
                Me.term_Time__cField = value
                ' No range check is made, so negative or fractional values are stored and sent
                ' exactly as given.
                Me.RaisePropertyChanged("Term_Time__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Term_Time__cSpecified() As Boolean
            Get
                Return Me.term_Time__cFieldSpecified
            End Get
            Set
                Me.term_Time__cFieldSpecified = value
                Me.RaisePropertyChanged("Term_Time__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
        Public Property Total__c() As System.Nullable(Of Double)
            Get
                ' If Total__c holds 1.5 and Total__cSpecified is True, the element text is 1.5.
                ' XmlSerializer formats Double with invariant culture, so the decimal separator is
                ' a dot whatever the machine's locale.
                Return Me.total__cField
            End Get
            Set
                Me.total__cField = value
                Me.RaisePropertyChanged("Total__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Total__cSpecified() As Boolean
            Get
                Return Me.total__cFieldSpecified
            End Get
            Set
                Me.total__cFieldSpecified = value
                Me.RaisePropertyChanged("Total__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                ' Order 49, just before Work_Sts__c. When Nothing, it is written as a nil element
                ' like the other nested objects.
                Return Me.userRecordAccessField
            End Get
            Set
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
        Public Property Work_Sts__c() As String
            Get
                Return Me.work_Sts__cField
            End Get
            Set
                Me.work_Sts__cField = value
                Me.RaisePropertyChanged("Work_Sts__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
        Public Property memo__c() As String
            Get
                Return Me.memo__cField
            End Get
            Set
                Me.memo__cField = value
                ' The literal keeps the lowercase m so that it matches the property name exactly.
                Me.RaisePropertyChanged("memo__c")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ankenjyoho__History
        Inherits sObject
        
        ''' <summary>
        ''' Holds one Field string, an OldValue/NewValue pair typed Object, and a Parent reference
        ''' to ankenjyoho__c with its ParentId. Unlike ankenjyoho__c, CreatedBy here is typed Name
        ''' rather than User.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed Object so that any XML value fits. The runtime type after reading depends on the
        ''' element's xsi:type, so code should test it with TypeOf before converting.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        ''' <summary>
        ''' Holds a full ankenjyoho__c, so reading a history record can bring in a nested parent
        ''' with all of that parent's own elements and QueryResults.
        ''' </summary>
        Private parentField As ankenjyoho__c
        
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
                ' A full dateTime gated by CreatedDateSpecified, handled the same way as
                ' CreatedDate on ankenjyoho__c.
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
                ' The flag setter raises its own notification under the name CreatedDateSpecified,
                ' separate from the one for CreatedDate.
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Field() As String
            Get
                ' A plain String at Order 3, sent as nil when Nothing.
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
                ' With Option Strict Off, assigning NewValue to a typed variable compiles without
                ' a cast. A mismatch, such as a non-numeric string assigned to a Double, throws
                ' InvalidCastException only at run time.
                Return Me.newValueField
            End Get
            Set
                Me.newValueField = value
                Me.RaisePropertyChanged("NewValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property OldValue() As Object
            Get
                ' Serialized at Order 6, after NewValue at 5. Nothing is written as a nil element,
                ' so the XML gives no way to tell an empty old value from an unset property.
                Return Me.oldValueField
            End Get
            Set
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As ankenjyoho__c
            Get
                ' Setting Parent does not set ParentId, and setting ParentId does not set Parent.
                ' Both are written as separate elements at Order 7 and 8.
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property ParentId() As String
            Get
                ' This is the last element of the history type, so a new member must take an Order
                ' above 8 to be written after it.
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
    
End Namespace
