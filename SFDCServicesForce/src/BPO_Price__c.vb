' Holds one Salesforce enterprise SOAP record as a data class that extends sObject and that
' XmlSerializer maps to and from elements in the urn:sobject.enterprise.soap.sforce.com namespace.
' Each public property wraps one private field. Every setter stores the value and then calls
' RaisePropertyChanged with the property's own name, so every assignment is reported, even one
' that repeats the current value. The XmlElement Order values 0 through 28 fix the sequence of
' child elements. Nullable value fields each have a Boolean ...Specified companion that decides
' whether their element appears at all; reference-typed fields have no such flag.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class BPO_Price__c
    Inherits sObject
    
    ''' <summary>
    ''' Holds a set of related child records. Like every QueryResult, String and object field here,
    ''' it has no Specified flag, so only Nothing versus a value controls what is written.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    ''' <summary>
    ''' Backs BPO_Price__c1. Its XML element is named BPO_Price__c, not the property name.
    ''' </summary>
    Private bPO_Price__c1Field As System.Nullable(Of Double)
    
    ''' <summary>
    ''' Boolean fields start False, so a newly constructed object writes none of its nullable value
    ''' elements until the matching Specified flags are set to True.
    ''' </summary>
    Private bPO_Price__c1FieldSpecified As Boolean
    
    Private bPO_cancel__cField As System.Nullable(Of Double)
    
    Private bPO_cancel__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored separately from bPOitem__rField. Assigning one never updates the other, so a caller
    ''' that changes the related Rentalitem__c must keep the String in step itself.
    ''' </summary>
    Private bPOitem__cField As String
    
    Private bPOitem__rField As Rentalitem__c
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Each nullable Date field is paired with a Specified field. The date is written only when
    ''' that flag is True.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' Uses Nullable(Of Boolean) so a third state, Nothing, can be held alongside True and False.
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
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    Private kokyaku_anshin_op__rField As QueryResult
    
    Private option_svc__rField As QueryResult
    
    Private tanmatu_bpo__rField As QueryResult
    
    Private tanmatu_bpo_new__rField As QueryResult
    
    Private tanmatu_bpo_pre__rField As QueryResult
    
    ''' <summary>
    ''' With IsNullable true, a Nothing value is written as an empty element marked xsi:nil="true"
    ''' instead of being left out. Reading such an element back gives Nothing.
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
    
    ''' <summary>
    ''' The element name argument maps this property to the BPO_Price__c element. Renaming the
    ''' property leaves the XML unchanged, but renaming the string changes the wire format.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BPO_Price__c", IsNullable:=true, Order:=2)>  _
    Public Property BPO_Price__c1() As System.Nullable(Of Double)
        Get
            Return Me.bPO_Price__c1Field
        End Get
        Set
            ' Assigning a value does not touch BPO_Price__c1Specified. For example, setting
            ' BPO_Price__c1 = 1200 while the flag is still False leaves the price out of the
            ' serialized XML.
            Me.bPO_Price__c1Field = value
            Me.RaisePropertyChanged("BPO_Price__c1")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer matches this flag to BPO_Price__c1 by the member name plus the Specified
    ''' suffix, not by the element name. XmlIgnore keeps the flag itself out of the XML. On read,
    ''' the serializer sets the flag to True when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BPO_Price__c1Specified() As Boolean
        Get
            Return Me.bPO_Price__c1FieldSpecified
        End Get
        Set
            Me.bPO_Price__c1FieldSpecified = value
            Me.RaisePropertyChanged("BPO_Price__c1Specified")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same value-plus-flag pattern as BPO_Price__c1, but with no name override: the
    ''' element is named BPO_cancel__c.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property BPO_cancel__c() As System.Nullable(Of Double)
        Get
            Return Me.bPO_cancel__cField
        End Get
        Set
            ' For example, after BPO_cancel__c = 5 and BPO_cancel__cSpecified = True, the element
            ' is written. If only the first assignment is made, the element is omitted.
            Me.bPO_cancel__cField = value
            Me.RaisePropertyChanged("BPO_cancel__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BPO_cancel__cSpecified() As Boolean
        Get
            Return Me.bPO_cancel__cFieldSpecified
        End Get
        Set
            Me.bPO_cancel__cFieldSpecified = value
            Me.RaisePropertyChanged("BPO_cancel__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing value here is written as a nil element, not skipped, because String has no
    ''' Specified companion.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property BPOitem__c() As String
        Get
            Return Me.bPOitem__cField
        End Get
        Set
            Me.bPOitem__cField = value
            Me.RaisePropertyChanged("BPOitem__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Carries a nested Rentalitem__c, serialized with that type's own mapping. It is independent
    ''' of BPOitem__c.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property BPOitem__r() As Rentalitem__c
        Get
            Return Me.bPOitem__rField
        End Get
        Set
            Me.bPOitem__rField = value
            Me.RaisePropertyChanged("BPOitem__r")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    ''' Holds a nested User that is independent of CreatedById. Either one can be set without the
    ''' other.
    ''' </summary>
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
    
    ''' <summary>
    ''' Setting CreatedDate alone is not enough to send it. CreatedDateSpecified must also be True,
    ''' and it is False by default.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' After deserialization, this reads True only when a CreatedDate element was present in the
    ''' input.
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
    
    ''' <summary>
    ''' When IsDeletedSpecified is True but the value is Nothing, IsNullable true makes the
    ''' serializer write a nil element.
    ''' </summary>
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
    ''' Like CreatedBy, this nested User is kept separately from LastModifiedById.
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
    
    ''' <summary>
    ''' Follows the same value-plus-flag pattern as CreatedDate, with LastModifiedDateSpecified
    ''' controlling output.
    ''' </summary>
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
    ''' The LastReferencedDate and LastViewedDate pairs below repeat the same pattern. Each date is
    ''' written only when its own Specified flag is True.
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
    
    ''' <summary>
    ''' Name is a reference-typed String, so there is no Specified flag. Nothing is written as a nil
    ''' element.
    ''' </summary>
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
    ''' Notes, NotesAndAttachments, ProcessInstances and ProcessSteps each hold an independent
    ''' QueryResult. Setting one does not change the others.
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
    ''' SystemModstamp is written only when SystemModstampSpecified is True, like the other nullable
    ''' dates.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    ''' The property and its type share the name UserRecordAccess. Inside this class, the type is
    ''' named in the As clause and the member is reached through Me.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
    ''' No element name is given, so the XML element is exactly kokyaku_anshin_op__r, matched
    ''' case-sensitively. The same holds for the other lowercase relationship properties below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property kokyaku_anshin_op__r() As QueryResult
        Get
            Return Me.kokyaku_anshin_op__rField
        End Get
        Set
            Me.kokyaku_anshin_op__rField = value
            Me.RaisePropertyChanged("kokyaku_anshin_op__r")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same pattern: the element is named exactly option_svc__r, and Nothing is written
    ''' as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property option_svc__r() As QueryResult
        Get
            Return Me.option_svc__rField
        End Get
        Set
            Me.option_svc__rField = value
            Me.RaisePropertyChanged("option_svc__r")
        End Set
    End Property
    
    ''' <summary>
    ''' The three tanmatu_bpo properties from here on are separate QueryResult slots. Assigning one
    ''' leaves the other two unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property tanmatu_bpo__r() As QueryResult
        Get
            Return Me.tanmatu_bpo__rField
        End Get
        Set
            Me.tanmatu_bpo__rField = value
            Me.RaisePropertyChanged("tanmatu_bpo__r")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property tanmatu_bpo_new__r() As QueryResult
        Get
            Return Me.tanmatu_bpo_new__rField
        End Get
        Set
            Me.tanmatu_bpo_new__rField = value
            Me.RaisePropertyChanged("tanmatu_bpo_new__r")
        End Set
    End Property
    
    ''' <summary>
    ''' This carries the highest Order value, 28. A new serialized property needs an Order value
    ''' too. Placing it anywhere but after this one means renumbering the later elements, which
    ''' changes the element sequence on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property tanmatu_bpo_pre__r() As QueryResult
        Get
            Return Me.tanmatu_bpo_pre__rField
        End Get
        Set
            Me.tanmatu_bpo_pre__rField = value
            Me.RaisePropertyChanged("tanmatu_bpo_pre__r")
        End Set
    End Property
End Class
