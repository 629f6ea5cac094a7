' Holds four record shapes for the Salesforce enterprise SOAP API, each an sObject subclass whose
' public properties XmlSerializer maps to elements in the urn:sobject.enterprise.soap.sforce.com
' namespace. Every property is a plain get/set over a private field with no checks. Data passes
' through unchanged: the serializer fills the fields when it reads a response and reads them back
' when it writes a request. Each Nullable-typed member is paired with an XmlIgnore'd ...Specified
' flag that decides whether its element is written at all, so callers must set value and flag
' together. Reference-typed members marked IsNullable are written as xsi:nil elements when
' Nothing. Id strings and their related-object properties sit in separate fields, and nothing
' keeps them in step.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Record shape with the standard audit, ownership and related-list members plus one custom date
''' member, holiday__c. XmlType fixes only the schema namespace. The XML type name defaults to the
''' class name, so renaming the class changes the name the serializer reads and writes.
''' DebuggerStepThrough makes the debugger step over these accessors. Serializable allows runtime
''' serialization of the same private fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class holiday_m__c
    Inherits sObject
    
    ''' <summary>
    ''' Each QueryResult field holds a set of related records nested under this one. The class only
    ''' stores the reference it is given and never creates or inspects a QueryResult, so the field
    ''' stays Nothing unless a caller sets it or a response fills it.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Related-object form of the creator, kept apart from createdByIdField. Setting either one
    ''' leaves the other untouched, so a request can carry an id that disagrees with this object.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Value and flag live in separate fields. The serializer writes the value only while
    ''' createdDateFieldSpecified is True, and when it reads a response it sets the flag whenever
    ''' the element appears.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Unlike createdByField, this reference is typed Name rather than User, so code that treats
    ''' owner and creator the same way needs two cases.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' Backing store for the one custom member of this shape. The DataType on its property, not
    ''' this field, decides how much of the Date reaches the XML.
    ''' </summary>
    Private holiday__cField As System.Nullable(Of Date)
    
    Private holiday__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' IsNullable:=True on a reference-typed property means a Nothing value is written as an empty
    ''' element carrying xsi:nil="true" instead of being left out. Every property of this kind
    ''' therefore appears in the output whether or not it was set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a date here does not send it on its own. With CreatedDateSpecified False the
    ''' element is omitted. With the flag True and the value Nothing, a nil element is written. Only
    ''' with the flag True and a date set does the date itself go out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML. The serializer finds it by the member name plus
    ''' "Specified", so renaming either property without the other silently breaks the pairing, and
    ''' the value is then always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Three outcomes reach the wire. With IsDeletedSpecified False the element is left out. With
    ''' the flag True and the value Nothing, the element is nil. With the flag True and a value of
    ''' True or False, the literal true or false is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same flag rule as CreatedDate. After a response is read,
    ''' LastModifiedDateSpecified tells whether the element was present at all, which the Nullable
    ''' value alone cannot show when it is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Strings need no Specified flag here, because a Nothing reference already marks absence and
    ''' is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the stored reference itself, so changes a caller makes to the returned
    ''' Name object show up in this record without going through the setter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same flag pairing as the other date members. A value read back from a response keeps
    ''' whatever Kind and offset handling XmlSerializer applies to dateTime text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds a single UserRecordAccess object, not a QueryResult. Like every reference member here,
    ''' it is nil in the output when left unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType:="date" makes the serializer write only the calendar part in xs:date form, so any
    ''' time of day in the assigned value is dropped on the way out, and a value read back has a
    ''' midnight time part.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property holiday__c() As System.Nullable(Of Date)
        Get
            Return Me.holiday__cField
        End Get
        Set
            Me.holiday__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for holiday__c to be written. Forgetting it is the usual reason a set date
    ''' never reaches the request.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property holiday__cSpecified() As Boolean
        Get
            Return Me.holiday__cFieldSpecified
        End Get
        Set
            Me.holiday__cFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' History-row shape: one changed field name with its old and new values, linked to an elite__c
''' parent. It has no LastModified or SystemModstamp members, only creation audit data. Its
''' CreatedBy is typed Name, unlike the User type used for CreatedBy elsewhere in this file.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class elite__History
    Inherits sObject
    
    ''' <summary>
    ''' Typed Name here, while holiday_m__c and elite__c use User for the same member. Shared code
    ''' cannot assume one type for CreatedBy across these shapes.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string naming the changed field. Nothing in this class checks it against the members
    ''' of elite__c.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object, so when the value is written the serializer adds an xsi:type attribute naming
    ''' its runtime type. A runtime type the serializer was not told about raises an exception
    ''' during serialization instead of being skipped.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' Points back to the record whose changes this row describes. elite__c exposes its side as a
    ''' QueryResult, so the two directions share no references and either may be Nothing.
    ''' </summary>
    Private parentField As elite__c
    
    ''' <summary>
    ''' Id form of Parent, stored independently. A row can carry ParentId with Parent left Nothing,
    ''' which is the common shape when only ids are exchanged.
    ''' </summary>
    Private parentIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Callers must cast what this returns, and its type depends on the payload. An element marked
    ''' xsi:type="xsd:string" comes back as String, while an element with no xsi:type comes back as
    ''' an array of XML nodes rather than text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set
            Me.newValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same rules as NewValue. The two are independent, so either may be Nothing while
    ''' the other holds a value, and no type agreement between them is checked.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this does not update ParentId. Code that needs the id should read ParentId rather
    ''' than reach through Parent, which may be Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As elite__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Custom record shape with the standard audit and related-list members, a custom Nullable Boolean
''' with its own flag, a Histories related list, and Cust_Name__r typed as QueryResult rather than a
''' single related object.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class elite__c
    Inherits sObject
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Although other __r members in this file hold one related object, this one is a QueryResult
    ''' and so holds a set of records. Code must page through it, not read one object.
    ''' </summary>
    Private cust_Name__rField As QueryResult
    
    ''' <summary>
    ''' Nullable Boolean paired with del_Flag__cFieldSpecified. It is separate from isDeletedField,
    ''' and setting one has no effect on the other.
    ''' </summary>
    Private del_Flag__cField As System.Nullable(Of Boolean)
    
    Private del_Flag__cFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' Related list whose rows, in the other direction, point back through elite__History.Parent.
    ''' This class never fills the list itself.
    ''' </summary>
    Private historiesField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored QueryResult reference unchanged. It is Nothing unless the response
    ''' included the related list or a caller assigned one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Cust_Name__r() As QueryResult
        Get
            Return Me.cust_Name__rField
        End Get
        Set
            Me.cust_Name__rField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting Del_Flag__c = False with Del_Flag__cSpecified left False sends nothing. The flag
    ''' must be True for even a False value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Del_Flag__c() As System.Nullable(Of Boolean)
        Get
            Return Me.del_Flag__cField
        End Get
        Set
            Me.del_Flag__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Also set by the serializer when a response contains Del_Flag__c, including a nil one, so
    ''' after a read it shows presence and the value shows content.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Del_Flag__cSpecified() As Boolean
        Get
            Return Me.del_Flag__cFieldSpecified
        End Get
        Set
            Me.del_Flag__cFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A QueryResult, not an array of elite__History. Reaching individual history rows goes through
    ''' whatever QueryResult exposes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string with no length or content check here. Nothing is written as a nil element
    ''' rather than an empty string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Name-typed owner reference as in holiday_m__c, with the same independence from OwnerId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same flag pairing as the other dates. Reading a response that lacks the element leaves both
    ''' value and flag at their defaults.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
        End Set
    End Property
End Class

''' <summary>
''' Largest shape here: the standard members, LastReferenced and LastViewed dates, two id/object
''' lookup pairs, and several Nullable Double amounts, each with its own Specified flag. It declares
''' no Owner or OwnerId members, unlike the other record shapes in this file.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class device_price__c
    Inherits sObject
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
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
    
    ''' <summary>
    ''' Two extra date members not present in the other shapes. Each follows the same
    ''' flag-before-write rule.
    ''' </summary>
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
    ''' Id string of a lookup whose related object lives in rentalitem__rField. The two names differ
    ''' only by suffix and are stored separately with no syncing between them.
    ''' </summary>
    Private rentalitem__cField As String
    
    Private rentalitem__rField As Rentalitem__c
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' Nullable Boolean with its own flag. Leaving the flag False omits the element even when a
    ''' value is held.
    ''' </summary>
    Private default_price__cField As System.Nullable(Of Boolean)
    
    Private default_price__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each Double amount below has its own flag field, so setting several amounts means setting
    ''' several flags. Missing one drops only that amount from the request.
    ''' </summary>
    Private device_lose2__cField As System.Nullable(Of Double)
    
    Private device_lose2__cFieldSpecified As Boolean
    
    Private device_lose__cField As System.Nullable(Of Double)
    
    Private device_lose__cFieldSpecified As Boolean
    
    Private device_mon_price2__cField As System.Nullable(Of Double)
    
    Private device_mon_price2__cFieldSpecified As Boolean
    
    Private device_mon_price__cField As System.Nullable(Of Double)
    
    Private device_mon_price__cFieldSpecified As Boolean
    
    Private fault_price__cField As System.Nullable(Of Double)
    
    Private fault_price__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free-text string. Reference-typed, so it carries no flag, and Nothing becomes a nil element.
    ''' </summary>
    Private memo__cField As String
    
    ''' <summary>
    ''' Id half of the policy_year lookup. The related object is kept in policy_year__rField and is
    ''' never derived from this string.
    ''' </summary>
    Private policy_year__cField As String
    
    Private policy_year__rField As policy_year__c
    
    ''' <summary>
    ''' Stored as given. The class does not check this value against other records or trim it.
    ''' </summary>
    Private unique__cField As String
    
    ''' <summary>
    ''' Last Double amount with a flag, following the same rules as the other amounts in this shape.
    ''' </summary>
    Private yet_device_price__cField As System.Nullable(Of Double)
    
    Private yet_device_price__cFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For both LastReferencedDate and LastViewedDate, the flag decides whether the element is
    ''' written, and after a read it shows whether the response held the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set
            Me.lastReferencedDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set
            Me.lastViewedDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning an id here does not fill Rentalitem__r, and assigning Rentalitem__r does not fill
    ''' this. Code must set whichever form the request needs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Rentalitem__c() As String
        Get
            Return Me.rentalitem__cField
        End Get
        Set
            Me.rentalitem__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the related-object reference as stored. It is Nothing whenever the response carried
    ''' only the id or no lookup at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Rentalitem__r() As Rentalitem__c
        Get
            Return Me.rentalitem__rField
        End Get
        Set
            Me.rentalitem__rField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: default_price__c = True with default_price__cSpecified = True writes true. Flipping
    ''' the flag back to False removes the element even though the value stays True in memory.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property default_price__c() As System.Nullable(Of Boolean)
        Get
            Return Me.default_price__cField
        End Get
        Set
            Me.default_price__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property default_price__cSpecified() As Boolean
        Get
            Return Me.default_price__cFieldSpecified
        End Get
        Set
            Me.default_price__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Doubles are written through XmlConvert in invariant culture. For example, 1200.5 becomes
    ''' "1200.5" whatever the thread culture, and NaN and infinity become "NaN" and "INF" rather
    ''' than an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property device_lose2__c() As System.Nullable(Of Double)
        Get
            Return Me.device_lose2__cField
        End Get
        Set
            Me.device_lose2__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property device_lose2__cSpecified() As Boolean
        Get
            Return Me.device_lose2__cFieldSpecified
        End Get
        Set
            Me.device_lose2__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds a separate amount from device_lose2__c with its own flag. Setting one does not copy
    ''' the value to the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property device_lose__c() As System.Nullable(Of Double)
        Get
            Return Me.device_lose__cField
        End Get
        Set
            Me.device_lose__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property device_lose__cSpecified() As Boolean
        Get
            Return Me.device_lose__cFieldSpecified
        End Get
        Set
            Me.device_lose__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing with the flag True writes a nil element, while 0 with the flag True writes "0". The
    ''' two reach the service differently even though both may look like no price to a caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property device_mon_price2__c() As System.Nullable(Of Double)
        Get
            Return Me.device_mon_price2__cField
        End Get
        Set
            Me.device_mon_price2__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property device_mon_price2__cSpecified() As Boolean
        Get
            Return Me.device_mon_price2__cFieldSpecified
        End Get
        Set
            Me.device_mon_price2__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: device_mon_price__c = 1500 and device_mon_price__cSpecified = False produces no
    ''' element. Setting the flag True then produces an element with text 1500.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property device_mon_price__c() As System.Nullable(Of Double)
        Get
            Return Me.device_mon_price__cField
        End Get
        Set
            Me.device_mon_price__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property device_mon_price__cSpecified() As Boolean
        Get
            Return Me.device_mon_price__cFieldSpecified
        End Get
        Set
            Me.device_mon_price__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same flag rule and number formatting as the other Double amounts in this shape.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property fault_price__c() As System.Nullable(Of Double)
        Get
            Return Me.fault_price__cField
        End Get
        Set
            Me.fault_price__cField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fault_price__cSpecified() As Boolean
        Get
            Return Me.fault_price__cFieldSpecified
        End Get
        Set
            Me.fault_price__cFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free text kept as given, with no trimming or length check. Nothing is written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property memo__c() As String
        Get
            Return Me.memo__cField
        End Get
        Set
            Me.memo__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Id half of the lookup, set independently of policy_year__r.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property policy_year__c() As String
        Get
            Return Me.policy_year__cField
        End Get
        Set
            Me.policy_year__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored related object. Its property name differs from policy_year__c only by
    ''' suffix, while its type is the class named policy_year__c.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property policy_year__r() As policy_year__c
        Get
            Return Me.policy_year__rField
        End Get
        Set
            Me.policy_year__rField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string stored as given. Nothing is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unique__c() As String
        Get
            Return Me.unique__cField
        End Get
        Set
            Me.unique__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Double. Its value only reaches the XML while yet_device_price__cSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property yet_device_price__c() As System.Nullable(Of Double)
        Get
            Return Me.yet_device_price__cField
        End Get
        Set
            Me.yet_device_price__cField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last flag of this shape. XmlIgnore keeps it out of the XML, and the serializer matches it to
    ''' yet_device_price__c by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property yet_device_price__cSpecified() As Boolean
        Get
            Return Me.yet_device_price__cFieldSpecified
        End Get
        Set
            Me.yet_device_price__cFieldSpecified = value
        End Set
    End Property
End Class
