' Holds one Rentalitem__c record exchanged with the Salesforce enterprise SOAP API, in a shape
' XmlSerializer can read and write in the urn:sobject.enterprise.soap.sforce.com namespace. Each
' value lives in a private backing field behind a public property. Each setter stores the value
' and then reports the change through RaisePropertyChanged, which is inherited from sObject. Every
' nullable value-type property is paired with a Boolean ...Specified property, and the serializer
' checks that flag to decide whether to write the element at all. Elements appear on the wire in
' the sequence set by the Order numbers 0 to 32.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' XmlType puts the type's elements in the enterprise sObject namespace, so on deserialization
    ''' elements in any other namespace would not bind to these properties. Serializable lets the
    ''' backing fields travel through binary serialization, every ...Specified flag included.
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of stopping in
    ''' them. DesignerCategory("code") makes Visual Studio open the file in the code editor rather
    ''' than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class Rentalitem__c
        Inherits sObject
        
        ''' <summary>
        ''' Relationship collections like this one are QueryResult references rather than arrays.
        ''' They stay Nothing unless a response carried the related records, and as reference types
        ''' they need no ...Specified companion.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        ''' <summary>
        ''' Its value is written to XML only when bPO_anshin_OP__cFieldSpecified is True, so the
        ''' pair tells "not sent" apart from "sent as Nothing".
        ''' </summary>
        Private bPO_anshin_OP__cField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Starts False, so a new instance leaves BPO_anshin_OP__c out of the XML until a caller
        ''' sets the flag. XmlSerializer sets the flag to True when it reads the element from a
        ''' response.
        ''' </summary>
        Private bPO_anshin_OP__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' String values need no flag: because the property is marked IsNullable, a Nothing string
        ''' is written as an xsi:nil element rather than left out.
        ''' </summary>
        Private bPOitem__cField As String
        
        Private bPOuseFlg__cField As System.Nullable(Of Boolean)
        
        Private bPOuseFlg__cFieldSpecified As Boolean
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' Kept separately from the string in createdByIdField; setting one never changes the
        ''' other, so nothing here keeps them in step.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Same pairing as the Boolean fields: createdDateFieldSpecified decides whether this date
        ''' is serialized.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private externalIdRentalSyouhin__cField As String
        
        Private feedSubscriptionsForEntityField As QueryResult
        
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
        ''' Typed as Name rather than User, and set independently of ownerIdField.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' The members from here on end in __c (plain strings) or __r (QueryResult collections).
        ''' They follow the standard members and take Order 26 onward.
        ''' </summary>
        Private capacity__cField As String
        
        Private devicePrice_item__rField As QueryResult
        
        Private item_BPO__rField As QueryResult
        
        Private memo__cField As String
        
        Private mini_name__cField As String
        
        Private model_kind__cField As String
        
        Private rentalitem_rb1__rField As QueryResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' Order:=0 puts this element first. Once any member of a class uses Order,
                ' XmlSerializer rejects the class unless every serialized element member has one,
                ' so a new property must also get a number.
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' The value is stored before the notification is raised, so anything reacting to
                ' the notification already sees the new value through the getter.
                Me.attachedContentDocumentsField = value
                ' This name is a string literal that must equal the property name. Renaming the
                ' property without editing the string leaves the notification naming a member that
                ' no longer exists.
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
        Public Property BPO_anshin_OP__c() As System.Nullable(Of Boolean)
            Get
                ' Returns the stored value whatever the flag says. After deserialization, a
                ' missing element leaves this as Nothing and the flag False.
                Return Me.bPO_anshin_OP__cField
            End Get
            Set
                ' Setting a value here does not set BPO_anshin_OP__cSpecified; without that second
                ' assignment the value is left out of the outgoing XML.
                Me.bPO_anshin_OP__cField = value
                Me.RaisePropertyChanged("BPO_anshin_OP__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BPO_anshin_OP__cSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself off the wire. XmlSerializer still reads it
                ' through the member-name-plus-Specified pattern to decide whether to emit
                ' BPO_anshin_OP__c.
                Return Me.bPO_anshin_OP__cFieldSpecified
            End Get
            Set
                ' Raises its own notification, separate from the value's, so setting both the
                ' value and the flag produces two notifications.
                Me.bPO_anshin_OP__cFieldSpecified = value
                Me.RaisePropertyChanged("BPO_anshin_OP__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property BPOitem__c() As String
            Get
                Return Me.bPOitem__cField
            End Get
            Set
                Me.bPOitem__cField = value
                Me.RaisePropertyChanged("BPOitem__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property BPOuseFlg__c() As System.Nullable(Of Boolean)
            Get
                ' For example, BPOuseFlg__c = False with BPOuseFlg__cSpecified = True writes the
                ' element with false. If the flag is left False, nothing is written, which is not
                ' the same as sending false.
                Return Me.bPOuseFlg__cField
            End Get
            Set
                Me.bPOuseFlg__cField = value
                Me.RaisePropertyChanged("BPOuseFlg__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BPOuseFlg__cSpecified() As Boolean
            Get
                Return Me.bPOuseFlg__cFieldSpecified
            End Get
            Set
                ' Setting this to True while BPOuseFlg__c is Nothing writes an xsi:nil element,
                ' because the value property is marked IsNullable.
                Me.bPOuseFlg__cFieldSpecified = value
                Me.RaisePropertyChanged("BPOuseFlg__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                ' A plain Date assigned here converts implicitly to Nullable(Of Date). As with the
                ' Boolean pairs, CreatedDateSpecified must also be True for the date to be sent.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property ExternalIdRentalSyouhin__c() As String
            Get
                Return Me.externalIdRentalSyouhin__cField
            End Get
            Set
                Me.externalIdRentalSyouhin__cField = value
                Me.RaisePropertyChanged("ExternalIdRentalSyouhin__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property Owner() As Name
            Get
                Return Me.ownerField
            End Get
            Set
                ' Replacing Owner does not touch OwnerId, and setting OwnerId does not touch
                ' Owner; each setter notifies only under its own name.
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                ' Like the other dates, this one is emitted only when SystemModstampSpecified is
                ' True.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                Return Me.userRecordAccessField
            End Get
            Set
                ' As a reference type, a Nothing value here is written as xsi:nil; no flag
                ' controls it.
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property capacity__c() As String
            Get
                Return Me.capacity__cField
            End Get
            Set
                ' Order:=26 starts the custom members after the standard ones. Each following
                ' member is numbered in declaration order, up to 32.
                Me.capacity__cField = value
                Me.RaisePropertyChanged("capacity__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property devicePrice_item__r() As QueryResult
            Get
                Return Me.devicePrice_item__rField
            End Get
            Set
                ' The __r members carry related records as QueryResult, so they get the same nil
                ' handling as the other reference-typed properties.
                Me.devicePrice_item__rField = value
                Me.RaisePropertyChanged("devicePrice_item__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property item_BPO__r() As QueryResult
            Get
                Return Me.item_BPO__rField
            End Get
            Set
                Me.item_BPO__rField = value
                Me.RaisePropertyChanged("item_BPO__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property memo__c() As String
            Get
                Return Me.memo__cField
            End Get
            Set
                ' The setter accepts any string without checking. An empty string is written as an
                ' empty element, while Nothing is written as xsi:nil.
                Me.memo__cField = value
                Me.RaisePropertyChanged("memo__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property mini_name__c() As String
            Get
                Return Me.mini_name__cField
            End Get
            Set
                Me.mini_name__cField = value
                Me.RaisePropertyChanged("mini_name__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property model_kind__c() As String
            Get
                Return Me.model_kind__cField
            End Get
            Set
                Me.model_kind__cField = value
                ' The new value is never compared with the old one, so assigning the same value
                ' still raises a notification.
                Me.RaisePropertyChanged("model_kind__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property rentalitem_rb1__r() As QueryResult
            Get
                Return Me.rentalitem_rb1__rField
            End Get
            Set
                ' Order:=32 is the highest number in the class; a member given Order 33 would be
                ' written after this element.
                Me.rentalitem_rb1__rField = value
                Me.RaisePropertyChanged("rentalitem_rb1__r")
            End Set
        End Property
    End Class
    
End Namespace
