' Defines three record classes that XmlSerializer maps to and from elements in the
' urn:sobject.enterprise.soap.sforce.com namespace, and each class extends sObject. Each class
' keeps one private backing field per property. Each setter first stores the value and then passes
' the property's own name as a literal string to RaisePropertyChanged. Nullable date, boolean and
' number members are paired with an XmlIgnore'd ...Specified flag, which the serializer reads when
' writing and sets when reading. The Order values on the elements fix the sequence of child
' elements within each class.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Holds a Field name string, an OldValue/NewValue pair typed Object, creator data, IsDeleted, and
''' a link to a seikyumeisai__c record kept both as the Parent object and as the ParentId string. It
''' has nine serialized elements, Order 0 to 8. The two ...Specified flags are never written
''' themselves. DebuggerStepThrough makes the debugger step over these accessors instead of into
''' them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class seikyumeisai__History
    Inherits sObject
    
    ''' <summary>
    ''' Typed Name here but User in seikyumeisai_WORK__c, so code that reads CreatedBy from both
    ''' kinds of record cannot treat the two values as one type.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Stays Nothing until assigned. Assigning it does not on its own put CreatedDate into the XML,
    ''' because the serializer also checks createdDateFieldSpecified.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False. Only the CreatedDateSpecified setter or the XmlSerializer changes it; the
    ''' CreatedDate setter never does.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object. When writing, the serializer records the runtime type with xsi:type, and after
    ''' reading, the CLR type held here depends on the payload. Check the type before casting.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' Parent and ParentId are separate fields. Setting one never changes the other, so a caller
    ''' that changes the link must keep the two consistent.
    ''' </summary>
    Private parentField As seikyumeisai__c
    
    Private parentIdField As String
    
    ''' <summary>
    ''' With IsNullable true, a Nothing value is written as an element marked xsi:nil instead of
    ''' being left out. Order 0 places CreatedBy first among this class's elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            ' The field is assigned before this call, so anything RaisePropertyChanged does
            ' already sees the new value. The name is a literal string, so renaming the property
            ' without changing it would put the two out of step.
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Output depends on both members. With CreatedDateSpecified False, no CreatedDate element is
    ''' written at all. With True and CreatedDate Nothing, an xsi:nil element is written. With True
    ''' and a value, that value is written.
    ''' </summary>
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
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer uses it only as the presence switch
    ''' for CreatedDate and sets it to True when a CreatedDate element is read.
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
    ''' A String needs no Specified flag. When it is Nothing, IsNullable true makes the serializer
    ''' write xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("Field")
        End Set
    End Property
    
    ''' <summary>
    ''' Works like CreatedDate: the value reaches the XML only while IsDeletedSpecified is True.
    ''' </summary>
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
    
    ''' <summary>
    ''' Setting IsDeleted to True or False leaves this flag unchanged. The caller must also set it
    ''' to True, or IsDeleted is left out of the XML.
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
    ''' Carries any runtime type. OldValue and NewValue need not hold the same type, so compare them
    ''' only after checking both types.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set
            Me.newValueField = value
            Me.RaisePropertyChanged("NewValue")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 7 and 8 put Parent before ParentId in the XML. Both can be present at the same time,
    ''' because neither setter clears the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As seikyumeisai__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    ''' <summary>
    ''' Raises its change for ParentId only. No change is raised for Parent, since the two are
    ''' stored independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class

''' <summary>
''' A record with 33 serialized elements, Order 0 to 32: standard members first, then the lowercase
''' members ending in __c or __r. CreatedBy and LastModifiedBy are typed User here. Every nullable
''' Date, Boolean and Double member has its own XmlIgnore'd Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class seikyumeisai_WORK__c
    Inherits sObject
    
    ''' <summary>
    ''' Each QueryResult member holds Nothing until the reader or a caller assigns it, because
    ''' nothing in this class creates one.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Holds a User object separately from createdByIdField, and neither setter updates the other.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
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
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' Has its own flag like the other dates, so the serializer handles SystemModstamp the same way
    ''' as CreatedDate.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    Private capacity__cField As String
    
    ''' <summary>
    ''' The nullable Double members kaisensu__c, remaining__c, seikyukingaku__c and tanka__c each
    ''' pair with a Specified field, which starts False.
    ''' </summary>
    Private kaisensu__cField As System.Nullable(Of Double)
    
    Private kaisensu__cFieldSpecified As Boolean
    
    Private kishu__cField As String
    
    ''' <summary>
    ''' The string kris_ac__c and the billing_cd__c object in kris_ac__rField are stored apart.
    ''' Setting one leaves the other as it was.
    ''' </summary>
    Private kris_ac__cField As String
    
    Private kris_ac__rField As billing_cd__c
    
    ''' <summary>
    ''' Same pattern as kris_ac: mm_kamoku__cField holds a String, and mm_kamoku__rField holds an
    ''' mm_kamoku__c object, with nothing linking them.
    ''' </summary>
    Private mm_kamoku__cField As String
    
    Private mm_kamoku__rField As mm_kamoku__c
    
    Private remaining__cField As System.Nullable(Of Double)
    
    Private remaining__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' seikyujyoho__cField is a String and seikyujyoho__rField a seikyu__c, assigned independently.
    ''' </summary>
    Private seikyujyoho__cField As String
    
    Private seikyujyoho__rField As seikyu__c
    
    Private seikyukingaku__cField As System.Nullable(Of Double)
    
    Private seikyukingaku__cFieldSpecified As Boolean
    
    Private tanka__cField As System.Nullable(Of Double)
    
    Private tanka__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain String, so it has no Specified partner, unlike the Double fields around it.
    ''' </summary>
    Private tanmatushurui__cField As String
    
    ''' <summary>
    ''' Order 0 makes AttachedContentDocuments the first child element. Changing any Order value
    ''' here changes the element sequence the serializer writes and expects.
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
    
    ''' <summary>
    ''' Order 3. Because IsNullable is true, a Nothing User is written as xsi:nil rather than left
    ''' out.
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
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML. It decides whether CreatedDate is written, and it
    ''' becomes True when a CreatedDate element is read.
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
    
    ''' <summary>
    ''' Written only while IsDeletedSpecified is True, whatever value IsDeleted holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' Same flag pattern: LastModifiedDate needs LastModifiedDateSpecified set to True to appear in
    ''' the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' LastReferencedDate and LastViewedDate each have their own flag, so one can be sent without
    ''' the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' A String property named Name at Order 13. Only this property is meant here; the Name type
    ''' used by the History classes is not referenced in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    ''' A nullable Date paired with SystemModstampSpecified. Setting the date does not set the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    ''' Order 19, the last of the standard members. The lowercase __c and __r members follow from
    ''' Order 20.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    ''' A String, so no Specified flag. Nothing is written as xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property capacity__c() As String
        Get
            Return Me.capacity__cField
        End Get
        Set
            Me.capacity__cField = value
            Me.RaisePropertyChanged("capacity__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 21. The number is written only while kaisensu__cSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property kaisensu__c() As System.Nullable(Of Double)
        Get
            Return Me.kaisensu__cField
        End Get
        Set
            Me.kaisensu__cField = value
            Me.RaisePropertyChanged("kaisensu__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: setting kaisensu__c to 3 leaves this flag False, so no kaisensu__c element is
    ''' written until this flag is also set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kaisensu__cSpecified() As Boolean
        Get
            Return Me.kaisensu__cFieldSpecified
        End Get
        Set
            Me.kaisensu__cFieldSpecified = value
            Me.RaisePropertyChanged("kaisensu__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property kishu__c() As String
        Get
            Return Me.kishu__cField
        End Get
        Set
            Me.kishu__cField = value
            Me.RaisePropertyChanged("kishu__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
    ''' Order 24, directly after kris_ac__c at 23. The serializer treats the String and the
    ''' billing_cd__c object as unrelated elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property kris_ac__r() As billing_cd__c
        Get
            Return Me.kris_ac__rField
        End Get
        Set
            Me.kris_ac__rField = value
            Me.RaisePropertyChanged("kris_ac__r")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property mm_kamoku__c() As String
        Get
            Return Me.mm_kamoku__cField
        End Get
        Set
            Me.mm_kamoku__cField = value
            Me.RaisePropertyChanged("mm_kamoku__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning mm_kamoku__r does not fill mm_kamoku__c, so a caller that needs the String must
    ''' set it itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property mm_kamoku__r() As mm_kamoku__c
        Get
            Return Me.mm_kamoku__rField
        End Get
        Set
            Me.mm_kamoku__rField = value
            Me.RaisePropertyChanged("mm_kamoku__r")
        End Set
    End Property
    
    ''' <summary>
    ''' Needs remaining__cSpecified True to be written, as with the other Doubles.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property remaining__c() As System.Nullable(Of Double)
        Get
            Return Me.remaining__cField
        End Get
        Set
            Me.remaining__cField = value
            Me.RaisePropertyChanged("remaining__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property remaining__cSpecified() As Boolean
        Get
            Return Me.remaining__cFieldSpecified
        End Get
        Set
            Me.remaining__cFieldSpecified = value
            Me.RaisePropertyChanged("remaining__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property seikyujyoho__c() As String
        Get
            Return Me.seikyujyoho__cField
        End Get
        Set
            Me.seikyujyoho__cField = value
            Me.RaisePropertyChanged("seikyujyoho__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 29, after the seikyujyoho__c String at 28. Each is set on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property seikyujyoho__r() As seikyu__c
        Get
            Return Me.seikyujyoho__rField
        End Get
        Set
            Me.seikyujyoho__rField = value
            Me.RaisePropertyChanged("seikyujyoho__r")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only while seikyukingaku__cSpecified is True. A value set while the flag is False is
    ''' silently left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property seikyukingaku__c() As System.Nullable(Of Double)
        Get
            Return Me.seikyukingaku__cField
        End Get
        Set
            Me.seikyukingaku__cField = value
            Me.RaisePropertyChanged("seikyukingaku__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property seikyukingaku__cSpecified() As Boolean
        Get
            Return Me.seikyukingaku__cFieldSpecified
        End Get
        Set
            Me.seikyukingaku__cFieldSpecified = value
            Me.RaisePropertyChanged("seikyukingaku__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 31 with flag tanka__cSpecified. The same rules apply as for seikyukingaku__c.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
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
    ''' Order 32, the final element of this class. A new member would need Order 33 or a
    ''' renumbering.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property tanmatushurui__c() As String
        Get
            Return Me.tanmatushurui__cField
        End Get
        Set
            Me.tanmatushurui__cField = value
            Me.RaisePropertyChanged("tanmatushurui__c")
        End Set
    End Property
End Class

''' <summary>
''' Same layout as seikyumeisai__History, Order 0 to 8, except that Parent is typed seikyu__c. Code
''' shared between the two History classes must branch on the Parent type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class seikyu__History
    Inherits sObject
    
    ''' <summary>
    ''' Typed Name, like the other History class, and unlike the User used by seikyumeisai_WORK__c.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object, so the CLR type after reading depends on the payload's xsi:type.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' Stored apart from parentIdField. Neither setter updates the other field.
    ''' </summary>
    Private parentField As seikyu__c
    
    Private parentIdField As String
    
    ''' <summary>
    ''' Order 0 with IsNullable true, so a Nothing CreatedBy still produces an xsi:nil element.
    ''' </summary>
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
    
    ''' <summary>
    ''' Written only while CreatedDateSpecified is True. With True and Nothing, the serializer
    ''' writes xsi:nil.
    ''' </summary>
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
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML, and the serializer sets it True when a CreatedDate
    ''' element is read.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("Field")
        End Set
    End Property
    
    ''' <summary>
    ''' The value reaches the XML only while IsDeletedSpecified is True.
    ''' </summary>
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
    ''' OldValue and NewValue are serialized independently and may hold different runtime types.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set
            Me.newValueField = value
            Me.RaisePropertyChanged("NewValue")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property
    
    ''' <summary>
    ''' Typed seikyu__c at Order 7. Assigning it does not set ParentId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As seikyu__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 8, the last element. The string passed to RaisePropertyChanged must match this
    ''' property's name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class
