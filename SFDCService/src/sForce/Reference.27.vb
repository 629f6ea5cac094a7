' Defines four sObject subclasses, CaseSolution, CaseShare, CaseHistory and CaseFeed, as plain
' data carriers that XmlSerializer maps to and from elements of the enterprise SOAP namespace.
' Each public property wraps one private field. Its setter stores the value and then calls the
' inherited RaisePropertyChanged with the property's name, so every assignment reaches that call,
' including those the serializer makes while reading. The Order numbers, not declaration order,
' fix the element sequence on the wire. Value-typed properties are Nullable and paired with an
' XmlIgnore'd XxxSpecified flag that decides whether the element is written at all, so code that
' builds a record to send must set both.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Links one case to one solution by pairing an id string with an optional expanded object on
    ''' each side (CaseId with Case, SolutionId with Solution). Members without their own namespace
    ''' take the XmlType namespace, so changing it moves every element name; incoming elements in
    ''' the old namespace would then be ignored and the properties left unset. Serializable lets
    ''' runtime serialization copy all fields, Specified flags included. DebuggerStepThrough makes
    ''' the debugger step over every accessor in the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class CaseSolution
        Inherits sObject
        
        ''' <summary>
        ''' Stays Nothing unless the XML being read contains a Case element or a caller assigns it.
        ''' CaseId is set independently, and nothing in this class keeps the id and the expanded
        ''' object consistent.
        ''' </summary>
        Private caseField As [Case]
        
        Private caseIdField As String
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Defaults to False, so CreatedDate is left out of the XML even when createdDateField
        ''' holds a date. The serializer sets it to True when it reads a document that contains the
        ''' element.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private solutionField As Solution
        
        Private solutionIdField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' The brackets are needed only because Case is a Visual Basic keyword. The element name
        ''' stays "Case", and the string passed to RaisePropertyChanged drops the brackets to match.
        ''' Once any member carries an Order, XmlSerializer requires every serialized member of the
        ''' class to carry one, and elements are written and expected in ascending Order. A new
        ''' property must therefore get a number that puts it where the schema expects it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property [Case]() As [Case]
            Get
                Return Me.caseField
            End Get
            Set
                ' The value is stored before RaisePropertyChanged runs, so anything reacting to
                ' that call reads the new value. There is no equality check, so assigning the same
                ' object again still makes the call.
                Me.caseField = value
                Me.RaisePropertyChanged("Case")
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable:=true, a Nothing CaseId is written as an empty element marked
        ''' xsi:nil="true" instead of being dropped. Reading such an element sets the property back
        ''' to Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CaseId() As String
            Get
                Return Me.caseIdField
            End Get
            Set
                Me.caseIdField = value
                Me.RaisePropertyChanged("CaseId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CreatedBy() As User
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        ''' Whether this element is written depends on CreatedDateSpecified, not on the value. For
        ''' example, CreatedDate = Nothing with the flag True writes a nil element, a real date with
        ''' the flag False writes nothing, and both set writes the date as xs:dateTime text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer finds it only by the name
        ''' pattern CreatedDate plus "Specified", so renaming one property without the other
        ''' silently breaks the pairing, and CreatedDate is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
                ' The flag's own setter also calls RaisePropertyChanged. Setting a value and its
                ' flag therefore makes two calls, in whatever order the caller assigns them.
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Three states reach the wire: True or False as xs:boolean text, Nothing as a nil element,
        ''' or no element at all when IsDeletedSpecified is False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        ''' An assigned Solution is written as a nested element carrying that object's own
        ''' serialized properties. It is independent of SolutionId, which is written separately at
        ''' Order 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Solution() As Solution
            Get
                Return Me.solutionField
            End Get
            Set
                Me.solutionField = value
                Me.RaisePropertyChanged("Solution")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property SolutionId() As String
            Get
                Return Me.solutionIdField
            End Get
            Set
                Me.solutionIdField = value
                Me.RaisePropertyChanged("SolutionId")
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same Specified pairing as CreatedDate. Order 8 is the last element in
        ''' this class, so a new member placed after it needs Order 9 or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        ''' This is the last Specified flag in the class. Like the others, it starts False on a new
        ''' instance, so SystemModstamp is not sent unless this is set.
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
    End Class
    
    ''' <summary>
    ''' Holds one sharing entry for a case: a case id or expanded case, an access level, a row cause
    ''' and the user or group it applies to. CaseAccessLevel and RowCause are plain strings; any
    ''' text is accepted and passed through unchanged, with no check against allowed values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class CaseShare
        Inherits sObject
        
        Private caseField As [Case]
        
        ''' <summary>
        ''' This field holds whatever string was read or assigned. Its Nothing value is serialized
        ''' as a nil element, not as an empty string.
        ''' </summary>
        Private caseAccessLevelField As String
        
        Private caseIdField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' It starts False, so a LastModifiedDate assigned in code is not serialized until this
        ''' flag is also set to True.
        ''' </summary>
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private rowCauseField As String
        
        Private userOrGroupIdField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property [Case]() As [Case]
            Get
                Return Me.caseField
            End Get
            Set
                Me.caseField = value
                Me.RaisePropertyChanged("Case")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the second element in CaseShare's sequence. Reordering it relative to Case and
        ''' CaseId changes the document shape the serializer writes and expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CaseAccessLevel() As String
            Get
                Return Me.caseAccessLevelField
            End Get
            Set
                Me.caseAccessLevelField = value
                Me.RaisePropertyChanged("CaseAccessLevel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CaseId() As String
            Get
                Return Me.caseIdField
            End Get
            Set
                Me.caseIdField = value
                Me.RaisePropertyChanged("CaseId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        ''' This property is paired with LastModifiedDateSpecified. When that flag is False, the
        ''' date is dropped from the output even though the getter still returns it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        ''' RowCause is plain text that this class neither checks nor derives; it carries exactly
        ''' what was read or assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property RowCause() As String
            Get
                Return Me.rowCauseField
            End Get
            Set
                Me.rowCauseField = value
                Me.RaisePropertyChanged("RowCause")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike CaseId, this id has no companion expanded-object property. Only the id string
        ''' travels, at Order 8, the last element of CaseShare.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property UserOrGroupId() As String
            Get
                Return Me.userOrGroupIdField
            End Get
            Set
                Me.userOrGroupIdField = value
                Me.RaisePropertyChanged("UserOrGroupId")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Records one change to a case: the name of the changed field plus its old and new values,
    ''' both typed Object. CreatedBy is typed Name here, whereas CaseSolution types it User, so code
    ''' that handles both classes cannot share one CreatedBy type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class CaseHistory
        Inherits sObject
        
        Private caseField As [Case]
        
        Private caseIdField As String
        
        ''' <summary>
        ''' This is typed Name, so it accepts a Name instance or any subclass of it. The serializer
        ''' writes the runtime type of a subclass value with xsi:type.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is declared Object so one property can carry values of differing types. The
        ''' serializer decides how to write it from the runtime type of the stored value.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property [Case]() As [Case]
            Get
                Return Me.caseField
            End Get
            Set
                Me.caseField = value
                Me.RaisePropertyChanged("Case")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CaseId() As String
            Get
                Return Me.caseIdField
            End Get
            Set
                Me.caseIdField = value
                Me.RaisePropertyChanged("CaseId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CreatedBy() As Name
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property CreatedById() As String
            Get
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
        ''' Field holds the changed field's name as plain text. Nothing in this class ties it to the
        ''' types found in OldValue or NewValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
                Me.RaisePropertyChanged("Field")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        ''' Because this is declared Object, XmlSerializer writes an xsi:type attribute naming the
        ''' runtime type and rebuilds the value from that attribute when reading. An element with no
        ''' xsi:type comes back as an array of XmlNode, not a string, so callers must check the
        ''' runtime type before casting. Assigning a value of a type the serializer does not know
        ''' makes serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property NewValue() As Object
            Get
                Return Me.newValueField
            End Get
            Set
                Me.newValueField = value
                Me.RaisePropertyChanged("NewValue")
            End Set
        End Property
        
        ''' <summary>
        ''' This is handled exactly like NewValue, including the xsi:type handling and the possible
        ''' XmlNode array. It comes last in the sequence, at Order 8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property OldValue() As Object
            Get
                Return Me.oldValueField
            End Get
            Set
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one feed entry on a case. It combines text fields, optional attached content (bytes,
    ''' name, description, size, type), three child collections typed QueryResult, and a Parent and
    ''' ParentId link to the owning case. It has 25 ordered elements, numbered 0 to 24; the
    ''' XmlIgnore'd flags take no numbers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class CaseFeed
        Inherits sObject
        
        Private bodyField As String
        
        Private commentCountField As System.Nullable(Of Integer)
        
        Private commentCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds raw bytes in memory. They become base64 text only when the object is serialized,
        ''' and are decoded back into bytes when it is read.
        ''' </summary>
        Private contentDataField() As Byte
        
        Private contentDescriptionField As String
        
        Private contentFileNameField As String
        
        Private contentSizeField As System.Nullable(Of Integer)
        
        Private contentSizeFieldSpecified As Boolean
        
        Private contentTypeField As String
        
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' A child collection is represented as a QueryResult rather than an array. It stays
        ''' Nothing unless the XML being read includes the FeedComments element.
        ''' </summary>
        Private feedCommentsField As QueryResult
        
        Private feedLikesField As QueryResult
        
        Private feedTrackedChangesField As QueryResult
        
        Private insertedByField As Name
        
        Private insertedByIdField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private likeCountField As System.Nullable(Of Integer)
        
        Private likeCountFieldSpecified As Boolean
        
        Private linkUrlField As String
        
        Private parentField As [Case]
        
        Private parentIdField As String
        
        Private relatedRecordIdField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private titleField As String
        
        Private typeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                Me.bodyField = value
                Me.RaisePropertyChanged("Body")
            End Set
        End Property
        
        ''' <summary>
        ''' CommentCount is paired with CommentCountSpecified. A count of 0 is still written as long
        ''' as that flag is True, so 0 and absent are distinct on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CommentCount() As System.Nullable(Of Integer)
            Get
                Return Me.commentCountField
            End Get
            Set
                Me.commentCountField = value
                Me.RaisePropertyChanged("CommentCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommentCountSpecified() As Boolean
            Get
                Return Me.commentCountFieldSpecified
            End Get
            Set
                Me.commentCountFieldSpecified = value
                Me.RaisePropertyChanged("CommentCountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes the serializer encode the array as base64 text, four
        ''' characters for every three bytes. For example, 3 bytes become 4 characters and 10 bytes
        ''' become 16 characters including padding. A Nothing array is written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
        Public Property ContentData() As Byte()
            Get
                Return Me.contentDataField
            End Get
            Set
                Me.contentDataField = value
                Me.RaisePropertyChanged("ContentData")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property ContentDescription() As String
            Get
                Return Me.contentDescriptionField
            End Get
            Set
                Me.contentDescriptionField = value
                Me.RaisePropertyChanged("ContentDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ContentFileName() As String
            Get
                Return Me.contentFileNameField
            End Get
            Set
                Me.contentFileNameField = value
                Me.RaisePropertyChanged("ContentFileName")
            End Set
        End Property
        
        ''' <summary>
        ''' ContentSize is not computed from ContentData. Assigning new bytes leaves this value
        ''' unchanged, and no code here keeps the two equal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property ContentSize() As System.Nullable(Of Integer)
            Get
                Return Me.contentSizeField
            End Get
            Set
                Me.contentSizeField = value
                Me.RaisePropertyChanged("ContentSize")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ContentSizeSpecified() As Boolean
            Get
                Return Me.contentSizeFieldSpecified
            End Get
            Set
                Me.contentSizeFieldSpecified = value
                Me.RaisePropertyChanged("ContentSizeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property ContentType() As String
            Get
                Return Me.contentTypeField
            End Get
            Set
                Me.contentTypeField = value
                Me.RaisePropertyChanged("ContentType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property CreatedBy() As Name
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
        ''' FeedComments, FeedLikes and FeedTrackedChanges are each written as nested QueryResult
        ''' elements at Orders 10, 11 and 12. Each collection is replaced whole by assignment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property FeedComments() As QueryResult
            Get
                Return Me.feedCommentsField
            End Get
            Set
                Me.feedCommentsField = value
                Me.RaisePropertyChanged("FeedComments")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property FeedLikes() As QueryResult
            Get
                Return Me.feedLikesField
            End Get
            Set
                Me.feedLikesField = value
                Me.RaisePropertyChanged("FeedLikes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property FeedTrackedChanges() As QueryResult
            Get
                Return Me.feedTrackedChangesField
            End Get
            Set
                Me.feedTrackedChangesField = value
                Me.RaisePropertyChanged("FeedTrackedChanges")
            End Set
        End Property
        
        ''' <summary>
        ''' InsertedBy is typed Name, like CreatedBy. It has its own id string at Order 14, which is
        ''' set independently of it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property InsertedBy() As Name
            Get
                Return Me.insertedByField
            End Get
            Set
                Me.insertedByField = value
                Me.RaisePropertyChanged("InsertedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property InsertedById() As String
            Get
                Return Me.insertedByIdField
            End Get
            Set
                Me.insertedByIdField = value
                Me.RaisePropertyChanged("InsertedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
        ''' A Nothing LikeCount with LikeCountSpecified True writes a nil element, while a value
        ''' such as 5 with the flag False writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property LikeCount() As System.Nullable(Of Integer)
            Get
                Return Me.likeCountField
            End Get
            Set
                Me.likeCountField = value
                Me.RaisePropertyChanged("LikeCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LikeCountSpecified() As Boolean
            Get
                Return Me.likeCountFieldSpecified
            End Get
            Set
                Me.likeCountFieldSpecified = value
                Me.RaisePropertyChanged("LikeCountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' LinkUrl is stored as plain text without parsing, so malformed values pass through
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property LinkUrl() As String
            Get
                Return Me.linkUrlField
            End Get
            Set
                Me.linkUrlField = value
                Me.RaisePropertyChanged("LinkUrl")
            End Set
        End Property
        
        ''' <summary>
        ''' Parent is typed [Case], but the element name comes from the property, so it is written
        ''' as "Parent", not "Case". ParentId follows separately at Order 20.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property Parent() As [Case]
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
        
        ''' <summary>
        ''' RelatedRecordId is a bare id string with no expanded-object counterpart in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property RelatedRecordId() As String
            Get
                Return Me.relatedRecordIdField
            End Get
            Set
                Me.relatedRecordIdField = value
                Me.RaisePropertyChanged("RelatedRecordId")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' This is CaseFeed's last Specified flag. The flags for CommentCount, ContentSize,
        ''' CreatedDate, IsDeleted, LastModifiedDate, LikeCount and this one all start False on a
        ''' new instance.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("Title")
            End Set
        End Property
        
        ''' <summary>
        ''' Type has Order 24, the highest in CaseFeed, so an element meant to follow it needs Order
        ''' 25 or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property
        
    End Class
    
End Namespace
