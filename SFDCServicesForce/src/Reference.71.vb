' Defines three XML-serializable record types, ApexTrigger, AsyncApexJob and ApexClass, each
' deriving from sObject and keeping its data in private backing fields behind public properties.
' Every setter stores the new value first and then calls the inherited RaisePropertyChanged with
' its own property name. Value-type members are Nullable and paired with a Boolean XxxSpecified
' property. XmlSerializer reads that flag to decide whether to write the element, and sets it when
' the element is read. AsyncApexJob refers to ApexClass both through an object property and
' through a separate Id string, and nothing keeps the two in step.
Option Strict On
Option Explicit On



''' <summary>
''' Serializable allows runtime serialization of instances, and DebuggerStepThrough makes the
''' debugger step over these accessors. XmlType puts the type in the enterprise sObject namespace,
''' so its elements are matched under that namespace when reading and writing. Changing the
''' namespace string stops this type from matching messages that use the current one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ApexTrigger
    Inherits sObject
    
    ''' <summary>
    ''' Backing store for ApiVersion. Nothing means no value. Whether the element is written at all
    ''' depends only on apiVersionFieldSpecified, not on whether a value is present.
    ''' </summary>
    Private apiVersionField As System.Nullable(Of Double)
    
    ''' <summary>
    ''' The ApiVersion setter never touches this flag, so assigning a version alone does not send
    ''' it. Callers must also set ApiVersionSpecified to True. Deserialization sets the flag to True
    ''' when the element appears in the input.
    ''' </summary>
    Private apiVersionFieldSpecified As Boolean
    
    ''' <summary>
    ''' String members have no Specified partner. Because their element is declared IsNullable, a
    ''' Nothing body is written as an element marked xsi:nil rather than being left out.
    ''' </summary>
    Private bodyField As String
    
    ''' <summary>
    ''' Held as Double, so any CRC value must fit that type. Like every nullable value field here,
    ''' it is sent only when its Specified flag is True.
    ''' </summary>
    Private bodyCrcField As System.Nullable(Of Double)
    
    Private bodyCrcFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nested User record stored apart from createdByIdField. Neither setter updates the other, so
    ''' the object and the Id can disagree if only one of them is assigned.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nullable Boolean with a separate Specified flag, which gives three states. With the flag
    ''' False the element is omitted. With the flag True and the value Nothing it is written as nil.
    ''' Otherwise it is written as True or False.
    ''' </summary>
    Private isValidField As System.Nullable(Of Boolean)
    
    Private isValidFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer count, nullable so that "not supplied" stays distinct from zero. A supplied 0 is
    ''' written as 0 only when lengthWithoutCommentsFieldSpecified is True.
    ''' </summary>
    Private lengthWithoutCommentsField As System.Nullable(Of Integer)
    
    Private lengthWithoutCommentsFieldSpecified As Boolean
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    ''' <summary>
    ''' Plain string with no range check. Any text, including an empty string, is stored and
    ''' serialized as given.
    ''' </summary>
    Private statusField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as a string, so no validation happens on assignment. Whatever text is stored is what
    ''' gets serialized.
    ''' </summary>
    Private tableEnumOrIdField As String
    
    ''' <summary>
    ''' The eight usage fields from here to usageIsBulkField all follow the same three-state
    ''' pattern, each with its own Specified flag. Setting one flag never affects the others.
    ''' </summary>
    Private usageAfterDeleteField As System.Nullable(Of Boolean)
    
    Private usageAfterDeleteFieldSpecified As Boolean
    
    Private usageAfterInsertField As System.Nullable(Of Boolean)
    
    Private usageAfterInsertFieldSpecified As Boolean
    
    Private usageAfterUndeleteField As System.Nullable(Of Boolean)
    
    Private usageAfterUndeleteFieldSpecified As Boolean
    
    Private usageAfterUpdateField As System.Nullable(Of Boolean)
    
    Private usageAfterUpdateFieldSpecified As Boolean
    
    Private usageBeforeDeleteField As System.Nullable(Of Boolean)
    
    Private usageBeforeDeleteFieldSpecified As Boolean
    
    Private usageBeforeInsertField As System.Nullable(Of Boolean)
    
    Private usageBeforeInsertFieldSpecified As Boolean
    
    Private usageBeforeUpdateField As System.Nullable(Of Boolean)
    
    Private usageBeforeUpdateFieldSpecified As Boolean
    
    Private usageIsBulkField As System.Nullable(Of Boolean)
    
    Private usageIsBulkFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 makes this the first of this type's own elements. Example: ApiVersion = 30.0 with
    ''' ApiVersionSpecified False writes no element. Setting ApiVersionSpecified True then writes
    ''' 30. With the flag True and the value Nothing, IsNullable causes an xsi:nil element to be
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApiVersion() As System.Nullable(Of Double)
        Get
            Return Me.apiVersionField
        End Get
        Set
            ' The field is assigned before the notification, so a handler that reads ApiVersion
            ' sees the new value. There is no comparison with the old value, so assigning the same
            ' number still raises the notification.
            Me.apiVersionField = value
            Me.RaisePropertyChanged("ApiVersion")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer links it to ApiVersion only
    ''' through the Specified suffix on the name. If either property is renamed alone, the link
    ''' breaks and the element is always written, either as a value or as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ApiVersionSpecified() As Boolean
        Get
            Return Me.apiVersionFieldSpecified
        End Get
        Set
            Me.apiVersionFieldSpecified = value
            ' This raises a notification under its own name, separate from the one for ApiVersion.
            ' Setting both the value and the flag therefore produces two notifications, in the
            ' order the caller assigns them.
            Me.RaisePropertyChanged("ApiVersionSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places Body directly after ApiVersion. The element order must match what the
    ''' receiving side expects, so reordering these numbers changes the wire format.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            ' The literal must match the property name exactly. The compiler does not check it, so
            ' a misspelling would leave any handler filtering on "Body" without a match.
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    ''' <summary>
    ''' BodyCrc follows the same Nullable-plus-Specified rule as ApiVersion. An assigned CRC goes
    ''' out only after BodyCrcSpecified is set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property BodyCrc() As System.Nullable(Of Double)
        Get
            Return Me.bodyCrcField
        End Get
        Set
            Me.bodyCrcField = value
            Me.RaisePropertyChanged("BodyCrc")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BodyCrcSpecified() As Boolean
        Get
            Return Me.bodyCrcFieldSpecified
        End Get
        Set
            Me.bodyCrcFieldSpecified = value
            Me.RaisePropertyChanged("BodyCrcSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' This is a reference-type element, so there is no Specified flag. A Nothing User is written
    ''' as nil, and a non-null User is serialized as a nested element with its own members.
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
    
    ''' <summary>
    ''' The Id string is independent of CreatedBy. Reading the response fills each property only
    ''' from its own element.
    ''' </summary>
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
    ''' XmlSerializer writes a Date as an XML dateTime. An assigned CreatedDate is still omitted
    ''' until CreatedDateSpecified is True.
    ''' </summary>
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
    ''' IsValid uses the Nullable Boolean three-state form, so callers must test HasValue before
    ''' reading Value. If the element was absent from the input, the field stays Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property IsValid() As System.Nullable(Of Boolean)
        Get
            Return Me.isValidField
        End Get
        Set
            Me.isValidField = value
            Me.RaisePropertyChanged("IsValid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsValidSpecified() As Boolean
        Get
            Return Me.isValidFieldSpecified
        End Get
        Set
            Me.isValidFieldSpecified = value
            Me.RaisePropertyChanged("IsValidSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedBy and LastModifiedById are separate elements, like the CreatedBy pair. Updating
    ''' one does not refresh the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' LastModifiedDate has its own Specified flag. Copying a date from another record without also
    ''' copying LastModifiedDateSpecified leaves the element unsent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' An Integer element at Order 10. A value read as 0 comes back as 0 with
    ''' LengthWithoutCommentsSpecified True, while a missing element leaves Nothing and False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LengthWithoutComments() As System.Nullable(Of Integer)
        Get
            Return Me.lengthWithoutCommentsField
        End Get
        Set
            Me.lengthWithoutCommentsField = value
            Me.RaisePropertyChanged("LengthWithoutComments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LengthWithoutCommentsSpecified() As Boolean
        Get
            Return Me.lengthWithoutCommentsFieldSpecified
        End Get
        Set
            Me.lengthWithoutCommentsFieldSpecified = value
            Me.RaisePropertyChanged("LengthWithoutCommentsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Name and NamespacePrefix are strings with no Specified flag. A Nothing value is therefore
    ''' always emitted as a nil element, never skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    ''' <summary>
    ''' Status sits at Order 13 in this type. The ApexClass type below places its Status at 14, so
    ''' the two layouts are not interchangeable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp follows the Date pattern used for CreatedDate and needs
    ''' SystemModstampSpecified set to True before it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
    ''' This string is stored and written exactly as assigned, with no parsing in this code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property TableEnumOrId() As String
        Get
            Return Me.tableEnumOrIdField
        End Get
        Set
            Me.tableEnumOrIdField = value
            Me.RaisePropertyChanged("TableEnumOrId")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the first of the usage flags, at Order 16. UsageAfterDelete = True is written only
    ''' when UsageAfterDeleteSpecified is also True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property UsageAfterDelete() As System.Nullable(Of Boolean)
        Get
            Return Me.usageAfterDeleteField
        End Get
        Set
            Me.usageAfterDeleteField = value
            Me.RaisePropertyChanged("UsageAfterDelete")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsageAfterDeleteSpecified() As Boolean
        Get
            Return Me.usageAfterDeleteFieldSpecified
        End Get
        Set
            Me.usageAfterDeleteFieldSpecified = value
            Me.RaisePropertyChanged("UsageAfterDeleteSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 17. Setting UsageAfterInsert does not set UsageAfterInsertSpecified, so both must be
    ''' assigned before this flag is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property UsageAfterInsert() As System.Nullable(Of Boolean)
        Get
            Return Me.usageAfterInsertField
        End Get
        Set
            Me.usageAfterInsertField = value
            Me.RaisePropertyChanged("UsageAfterInsert")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsageAfterInsertSpecified() As Boolean
        Get
            Return Me.usageAfterInsertFieldSpecified
        End Get
        Set
            Me.usageAfterInsertFieldSpecified = value
            Me.RaisePropertyChanged("UsageAfterInsertSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 18. The same three-state rule applies: omitted, nil, or an explicit True or False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property UsageAfterUndelete() As System.Nullable(Of Boolean)
        Get
            Return Me.usageAfterUndeleteField
        End Get
        Set
            Me.usageAfterUndeleteField = value
            Me.RaisePropertyChanged("UsageAfterUndelete")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsageAfterUndeleteSpecified() As Boolean
        Get
            Return Me.usageAfterUndeleteFieldSpecified
        End Get
        Set
            Me.usageAfterUndeleteFieldSpecified = value
            Me.RaisePropertyChanged("UsageAfterUndeleteSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 19, with its flag controlled only by UsageAfterUpdateSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property UsageAfterUpdate() As System.Nullable(Of Boolean)
        Get
            Return Me.usageAfterUpdateField
        End Get
        Set
            Me.usageAfterUpdateField = value
            Me.RaisePropertyChanged("UsageAfterUpdate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsageAfterUpdateSpecified() As Boolean
        Get
            Return Me.usageAfterUpdateFieldSpecified
        End Get
        Set
            Me.usageAfterUpdateFieldSpecified = value
            Me.RaisePropertyChanged("UsageAfterUpdateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 20. The before-event flags come after all the after-event flags in the serialized
    ''' element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property UsageBeforeDelete() As System.Nullable(Of Boolean)
        Get
            Return Me.usageBeforeDeleteField
        End Get
        Set
            Me.usageBeforeDeleteField = value
            Me.RaisePropertyChanged("UsageBeforeDelete")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsageBeforeDeleteSpecified() As Boolean
        Get
            Return Me.usageBeforeDeleteFieldSpecified
        End Get
        Set
            Me.usageBeforeDeleteFieldSpecified = value
            Me.RaisePropertyChanged("UsageBeforeDeleteSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 21. Reading a response with this element present sets UsageBeforeInsertSpecified True,
    ''' even when the element is nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property UsageBeforeInsert() As System.Nullable(Of Boolean)
        Get
            Return Me.usageBeforeInsertField
        End Get
        Set
            Me.usageBeforeInsertField = value
            Me.RaisePropertyChanged("UsageBeforeInsert")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsageBeforeInsertSpecified() As Boolean
        Get
            Return Me.usageBeforeInsertFieldSpecified
        End Get
        Set
            Me.usageBeforeInsertFieldSpecified = value
            Me.RaisePropertyChanged("UsageBeforeInsertSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 22, following the same value-and-flag pairing as the other usage properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property UsageBeforeUpdate() As System.Nullable(Of Boolean)
        Get
            Return Me.usageBeforeUpdateField
        End Get
        Set
            Me.usageBeforeUpdateField = value
            Me.RaisePropertyChanged("UsageBeforeUpdate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsageBeforeUpdateSpecified() As Boolean
        Get
            Return Me.usageBeforeUpdateFieldSpecified
        End Get
        Set
            Me.usageBeforeUpdateFieldSpecified = value
            Me.RaisePropertyChanged("UsageBeforeUpdateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 23 makes UsageIsBulk the last element of this type. Any member added after it needs a
    ''' higher Order value to keep the sequence consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property UsageIsBulk() As System.Nullable(Of Boolean)
        Get
            Return Me.usageIsBulkField
        End Get
        Set
            Me.usageIsBulkField = value
            Me.RaisePropertyChanged("UsageIsBulk")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore, like every Specified property here, so this flag never appears in the XML and
    ''' only gates whether UsageIsBulk is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsageIsBulkSpecified() As Boolean
        Get
            Return Me.usageIsBulkFieldSpecified
        End Get
        Set
            Me.usageIsBulkFieldSpecified = value
            Me.RaisePropertyChanged("UsageIsBulkSpecified")
        End Set
    End Property
End Class

''' <summary>
''' The attribute list appears in a different order from the other two classes, which has no effect.
''' The namespace is the same, so all three types are matched in one XML namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AsyncApexJob
    Inherits sObject
    
    ''' <summary>
    ''' Holds a nested ApexClass record, the type defined later in this document. It is kept
    ''' separate from apexClassIdField, and neither property fills in the other.
    ''' </summary>
    Private apexClassField As ApexClass
    
    Private apexClassIdField As String
    
    Private completedDateField As System.Nullable(Of Date)
    
    Private completedDateFieldSpecified As Boolean
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free-form status text with no Specified flag. When Nothing, it is written as nil.
    ''' </summary>
    Private extendedStatusField As String
    
    ''' <summary>
    ''' The processed-item count is nullable, so a missing count stays distinct from zero processed.
    ''' </summary>
    Private jobItemsProcessedField As System.Nullable(Of Integer)
    
    Private jobItemsProcessedFieldSpecified As Boolean
    
    Private jobTypeField As String
    
    ''' <summary>
    ''' This string pairs with lastProcessedOffsetField, but each is stored and serialized
    ''' independently.
    ''' </summary>
    Private lastProcessedField As String
    
    Private lastProcessedOffsetField As System.Nullable(Of Integer)
    
    Private lastProcessedOffsetFieldSpecified As Boolean
    
    Private methodNameField As String
    
    Private numberOfErrorsField As System.Nullable(Of Integer)
    
    Private numberOfErrorsFieldSpecified As Boolean
    
    ''' <summary>
    ''' The parent job is referenced by Id string only. No object property is provided for it in
    ''' this class.
    ''' </summary>
    Private parentJobIdField As String
    
    Private statusField As String
    
    Private totalJobItemsField As System.Nullable(Of Integer)
    
    Private totalJobItemsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0. The property shares its name with its type, ApexClass, and is written as a nested
    ''' element containing that record's own members, or as nil when it is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApexClass() As ApexClass
        Get
            Return Me.apexClassField
        End Get
        Set
            Me.apexClassField = value
            Me.RaisePropertyChanged("ApexClass")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ApexClassId() As String
        Get
            Return Me.apexClassIdField
        End Get
        Set
            Me.apexClassIdField = value
            Me.RaisePropertyChanged("ApexClassId")
        End Set
    End Property
    
    ''' <summary>
    ''' CompletedDate can be Nothing, for example when the input omits it. Read the value only after
    ''' checking CompletedDateSpecified or HasValue.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CompletedDate() As System.Nullable(Of Date)
        Get
            Return Me.completedDateField
        End Get
        Set
            Me.completedDateField = value
            Me.RaisePropertyChanged("CompletedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CompletedDateSpecified() As Boolean
        Get
            Return Me.completedDateFieldSpecified
        End Get
        Set
            Me.completedDateFieldSpecified = value
            Me.RaisePropertyChanged("CompletedDateSpecified")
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
    Public Property ExtendedStatus() As String
        Get
            Return Me.extendedStatusField
        End Get
        Set
            Me.extendedStatusField = value
            Me.RaisePropertyChanged("ExtendedStatus")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: reading &lt;JobItemsProcessed&gt;5&lt;/JobItemsProcessed&gt; stores 5 and sets
    ''' JobItemsProcessedSpecified True. With TotalJobItems at 10, a caller can compute 5/10 = 0.5.
    ''' Both values must be checked for HasValue first, and TotalJobItems for zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property JobItemsProcessed() As System.Nullable(Of Integer)
        Get
            Return Me.jobItemsProcessedField
        End Get
        Set
            Me.jobItemsProcessedField = value
            Me.RaisePropertyChanged("JobItemsProcessed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property JobItemsProcessedSpecified() As Boolean
        Get
            Return Me.jobItemsProcessedFieldSpecified
        End Get
        Set
            Me.jobItemsProcessedFieldSpecified = value
            Me.RaisePropertyChanged("JobItemsProcessedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' JobType is free text. Nothing here limits it to particular values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property JobType() As String
        Get
            Return Me.jobTypeField
        End Get
        Set
            Me.jobTypeField = value
            Me.RaisePropertyChanged("JobType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastProcessed() As String
        Get
            Return Me.lastProcessedField
        End Get
        Set
            Me.lastProcessedField = value
            Me.RaisePropertyChanged("LastProcessed")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer offset, nullable and gated by LastProcessedOffsetSpecified like the other counts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastProcessedOffset() As System.Nullable(Of Integer)
        Get
            Return Me.lastProcessedOffsetField
        End Get
        Set
            Me.lastProcessedOffsetField = value
            Me.RaisePropertyChanged("LastProcessedOffset")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastProcessedOffsetSpecified() As Boolean
        Get
            Return Me.lastProcessedOffsetFieldSpecified
        End Get
        Set
            Me.lastProcessedOffsetFieldSpecified = value
            Me.RaisePropertyChanged("LastProcessedOffsetSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property MethodName() As String
        Get
            Return Me.methodNameField
        End Get
        Set
            Me.methodNameField = value
            Me.RaisePropertyChanged("MethodName")
        End Set
    End Property
    
    ''' <summary>
    ''' NumberOfErrors is Nothing when the element is missing. Code that treats a missing count as
    ''' zero must apply that default itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property NumberOfErrors() As System.Nullable(Of Integer)
        Get
            Return Me.numberOfErrorsField
        End Get
        Set
            Me.numberOfErrorsField = value
            Me.RaisePropertyChanged("NumberOfErrors")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberOfErrorsSpecified() As Boolean
        Get
            Return Me.numberOfErrorsFieldSpecified
        End Get
        Set
            Me.numberOfErrorsFieldSpecified = value
            Me.RaisePropertyChanged("NumberOfErrorsSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property ParentJobId() As String
        Get
            Return Me.parentJobIdField
        End Get
        Set
            Me.parentJobIdField = value
            Me.RaisePropertyChanged("ParentJobId")
        End Set
    End Property
    
    ''' <summary>
    ''' Status is at Order 14 in this type. The Order numbers restart at 0 in each class and are not
    ''' shared across the three types.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 15 makes this the final element of this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property TotalJobItems() As System.Nullable(Of Integer)
        Get
            Return Me.totalJobItemsField
        End Get
        Set
            Me.totalJobItemsField = value
            Me.RaisePropertyChanged("TotalJobItems")
        End Set
    End Property
    
    ''' <summary>
    ''' Only this flag decides whether TotalJobItems is written. Setting TotalJobItems alone leaves
    ''' it False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalJobItemsSpecified() As Boolean
        Get
            Return Me.totalJobItemsFieldSpecified
        End Get
        Set
            Me.totalJobItemsFieldSpecified = value
            Me.RaisePropertyChanged("TotalJobItemsSpecified")
        End Set
    End Property
End Class

''' <summary>
''' Orders 0 to 12 match the ApexTrigger layout, from ApiVersion through NamespacePrefix.
''' SetupEntityAccessItems is inserted at 13, which moves Status and SystemModstamp to 14 and 15.
''' The two classes do not inherit from each other, so code cannot treat one as the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ApexClass
    Inherits sObject
    
    Private apiVersionField As System.Nullable(Of Double)
    
    Private apiVersionFieldSpecified As Boolean
    
    Private bodyField As String
    
    Private bodyCrcField As System.Nullable(Of Double)
    
    Private bodyCrcFieldSpecified As Boolean
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private isValidField As System.Nullable(Of Boolean)
    
    Private isValidFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lengthWithoutCommentsField As System.Nullable(Of Integer)
    
    Private lengthWithoutCommentsFieldSpecified As Boolean
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    ''' <summary>
    ''' QueryResult is a reference type with no Specified flag. Leaving it Nothing produces a nil
    ''' element rather than omitting it.
    ''' </summary>
    Private setupEntityAccessItemsField As QueryResult
    
    Private statusField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 here as well. The ApiVersion members behave exactly like ApexTrigger's, but they
    ''' belong to a separate class and separate fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApiVersion() As System.Nullable(Of Double)
        Get
            Return Me.apiVersionField
        End Get
        Set
            Me.apiVersionField = value
            Me.RaisePropertyChanged("ApiVersion")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ApiVersionSpecified() As Boolean
        Get
            Return Me.apiVersionFieldSpecified
        End Get
        Set
            Me.apiVersionFieldSpecified = value
            Me.RaisePropertyChanged("ApiVersionSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property BodyCrc() As System.Nullable(Of Double)
        Get
            Return Me.bodyCrcField
        End Get
        Set
            Me.bodyCrcField = value
            Me.RaisePropertyChanged("BodyCrc")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BodyCrcSpecified() As Boolean
        Get
            Return Me.bodyCrcFieldSpecified
        End Get
        Set
            Me.bodyCrcFieldSpecified = value
            Me.RaisePropertyChanged("BodyCrcSpecified")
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
    Public Property IsValid() As System.Nullable(Of Boolean)
        Get
            Return Me.isValidField
        End Get
        Set
            Me.isValidField = value
            Me.RaisePropertyChanged("IsValid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsValidSpecified() As Boolean
        Get
            Return Me.isValidFieldSpecified
        End Get
        Set
            Me.isValidFieldSpecified = value
            Me.RaisePropertyChanged("IsValidSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LengthWithoutComments() As System.Nullable(Of Integer)
        Get
            Return Me.lengthWithoutCommentsField
        End Get
        Set
            Me.lengthWithoutCommentsField = value
            Me.RaisePropertyChanged("LengthWithoutComments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LengthWithoutCommentsSpecified() As Boolean
        Get
            Return Me.lengthWithoutCommentsFieldSpecified
        End Get
        Set
            Me.lengthWithoutCommentsFieldSpecified = value
            Me.RaisePropertyChanged("LengthWithoutCommentsSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 13, present only in this class. Assigning a QueryResult raises a notification for
    ''' SetupEntityAccessItems, but later changes inside that object raise nothing here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property SetupEntityAccessItems() As QueryResult
        Get
            Return Me.setupEntityAccessItemsField
        End Get
        Set
            Me.setupEntityAccessItemsField = value
            Me.RaisePropertyChanged("SetupEntityAccessItems")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the Order 14 Status element. Its position differs by one from ApexTrigger's Status
    ''' because of the entry before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 15 makes SystemModstamp the last element of ApexClass. It is sent only when
    ''' SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
            ' This is the last notification in the class. As elsewhere, it fires on every
            ' assignment, even when the flag's value does not change.
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
