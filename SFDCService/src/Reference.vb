' Defines plain data classes that XmlSerializer maps to and from elements in the
' urn:enterprise.soap.sforce.com and urn:fault.enterprise.soap.sforce.com namespaces, so SOAP
' request and reply bodies can be built and read as objects. Each property reads or writes one
' private backing field with no checks, so any value, Nothing included, passes straight through,
' and the serializer attributes alone decide the XML shape. Fault types form a tree rooted at
' ApiFault, and message types one rooted at Email. XmlInclude on each base lets a member declared
' as the base carry a subclass, which is marked by xsi:type. Result types pair a success flag with
' an array of error objects.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds a major number, a minor number and a namespace string. Both numbers are plain Integer with
''' no Specified companion, so they are always written; a fresh instance serializes as majorNumber 0
''' and minorNumber 0 rather than leaving them out. Serializable allows runtime serialization apart
''' from XmlSerializer, and DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class PackageVersion
    
    Private majorNumberField As Integer
    
    Private minorNumberField As Integer
    
    Private namespaceField As String
    
    Public Property majorNumber() As Integer
        Get
            Return Me.majorNumberField
        End Get
        Set
            Me.majorNumberField = value
        End Set
    End Property
    
    Public Property minorNumber() As Integer
        Get
            Return Me.minorNumberField
        End Get
        Set
            Me.minorNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape the VB keyword Namespace, while the XML element name stays namespace.
    ''' With no IsNullable, a Nothing value leaves the element out instead of writing a nil element.
    ''' </summary>
    Public Property [namespace]() As String
        Get
            Return Me.namespaceField
        End Get
        Set
            Me.namespaceField = value
        End Set
    End Property
End Class

''' <summary>
''' Base of every fault type in the fault namespace. The XmlInclude list names each subclass,
''' including the four under ApiQueryFault, so a fault whose xsi:type is, for example, LoginFault
''' deserializes into a LoginFault object through an ApiFault-typed member. A subclass left off this
''' list would not be recognised there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UnexpectedErrorFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LoginFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidFieldFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MalformedQueryFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MalformedSearchFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidSObjectFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidIdFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidNewPasswordFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ApiQueryFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidQueryLocatorFault))>  _
Public Class ApiFault
    
    Private exceptionCodeField As ExceptionCode
    
    Private exceptionMessageField As String
    
    Public Property exceptionCode() As ExceptionCode
        Get
            Return Me.exceptionCodeField
        End Get
        Set
            Me.exceptionCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has no IsNullable, so a Nothing message is omitted from written XML rather than sent as nil.
    ''' </summary>
    Public Property exceptionMessage() As String
        Get
            Return Me.exceptionMessageField
        End Get
        Set
            Me.exceptionMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds no members. The distinct type lets callers tell this fault apart with TypeOf ... Is, while
''' the code and message come from ApiFault.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com")>  _
Public Class UnexpectedErrorFault
    Inherits ApiFault
End Class

''' <summary>
''' Adds no members. Its only role is to give the matching xsi:type its own class under ApiFault.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com")>  _
Public Class InvalidIdFault
    Inherits ApiFault
End Class

''' <summary>
''' Adds no members. Catch or test for this class to single out this fault kind, and read the
''' details from the inherited exceptionCode and exceptionMessage.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com")>  _
Public Class InvalidNewPasswordFault
    Inherits ApiFault
End Class

''' <summary>
''' Adds no members. Like its siblings, it reaches the serializer only through the XmlInclude list
''' on ApiFault.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com")>  _
Public Class InvalidQueryLocatorFault
    Inherits ApiFault
End Class

''' <summary>
''' Adds no members. A TypeOf check on an ApiFault instance selects this case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com")>  _
Public Class LoginFault
    Inherits ApiFault
End Class

''' <summary>
''' Middle layer of the fault tree, adding a row and a column. Its own XmlInclude list repeats the
''' four query subclasses so they resolve when the declared type is ApiQueryFault and not only
''' ApiFault. XmlSerializer writes base-class elements first, so exceptionCode and exceptionMessage
''' come before row and column.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidSObjectFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidFieldFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MalformedQueryFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MalformedSearchFault))>  _
Public Class ApiQueryFault
    Inherits ApiFault
    
    Private rowField As Integer
    
    Private columnField As Integer
    
    ''' <summary>
    ''' Plain Integer, so a fault read without position data, or built in code without setting it,
    ''' reports row 0 and column 0. Zero can't be told apart from an absent value.
    ''' </summary>
    Public Property row() As Integer
        Get
            Return Me.rowField
        End Get
        Set
            Me.rowField = value
        End Set
    End Property
    
    Public Property column() As Integer
        Get
            Return Me.columnField
        End Get
        Set
            Me.columnField = value
        End Set
    End Property
End Class

''' <summary>
''' Inherits row and column from ApiQueryFault and adds nothing, so its XML has the same four
''' elements as its parent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com")>  _
Public Class MalformedSearchFault
    Inherits ApiQueryFault
End Class

''' <summary>
''' Adds no members. It is listed in the XmlInclude lists of both ApiFault and ApiQueryFault, so
''' either declared type can resolve it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com")>  _
Public Class MalformedQueryFault
    Inherits ApiQueryFault
End Class

''' <summary>
''' Adds no members. It sits under ApiQueryFault, so it also carries row and column.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com")>  _
Public Class InvalidSObjectFault
    Inherits ApiQueryFault
End Class

''' <summary>
''' Adds no members. It is a query fault with inherited position fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.enterprise.soap.sforce.com")>  _
Public Class InvalidFieldFault
    Inherits ApiQueryFault
End Class

''' <summary>
''' Outcome of one send, holding a success flag and zero or more SendEmailError entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SendEmailResult
    
    Private errorsField() As SendEmailError
    
    Private successField As Boolean
    
    ''' <summary>
    ''' XmlElement on an array writes each item as a sibling errors element with no wrapper. Two
    ''' errors give two consecutive errors elements, and Nothing or an empty array gives no element
    ''' at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors")>  _
    Public Property errors() As SendEmailError()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
        End Set
    End Property
    
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
        End Set
    End Property
End Class

''' <summary>
''' Same layout as the Error class further down, plus a targetObjectId. It is used only by
''' SendEmailResult here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SendEmailError
    
    Private fieldsField() As String
    
    Private messageField As String
    
    Private statusCodeField As StatusCode
    
    Private targetObjectIdField As String
    
    ''' <summary>
    ''' Flattened like the errors list. IsNullable makes a Nothing entry inside the array serialize
    ''' as a nil fields element, so the entry keeps its place instead of vanishing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fields", IsNullable:=true)>  _
    Public Property fields() As String()
        Get
            Return Me.fieldsField
        End Get
        Set
            Me.fieldsField = value
        End Set
    End Property
    
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
    
    Public Property statusCode() As StatusCode
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable makes Nothing serialize as an element with xsi:nil set to true, not an omitted
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property targetObjectId() As String
        Get
            Return Me.targetObjectIdField
        End Get
        Set
            Me.targetObjectIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Settings shared by both message kinds. XmlInclude of SingleEmailMessage and MassEmailMessage
''' lets an Email-typed member or array hold either, each written with its xsi:type. Every member
''' here is Nullable or a String and marked IsNullable, so an unset option goes out as an explicit
''' nil element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SingleEmailMessage)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MassEmailMessage))>  _
Public Class Email
    
    ''' <summary>
    ''' Nullable(Of Boolean) has three states, Nothing, True and False, and Nothing is written
    ''' differently from False.
    ''' </summary>
    Private bccSenderField As System.Nullable(Of Boolean)
    
    Private emailPriorityField As System.Nullable(Of EmailPriority)
    
    Private replyToField As String
    
    Private saveAsActivityField As System.Nullable(Of Boolean)
    
    Private senderDisplayNameField As String
    
    Private subjectField As String
    
    Private useSignatureField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' With Nothing the element is written as bccSender with xsi:nil set to true; with True it is
    ''' written with the text true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property bccSender() As System.Nullable(Of Boolean)
        Get
            Return Me.bccSenderField
        End Get
        Set
            Me.bccSenderField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Nullable with HasValue False is written as a nil emailPriority element, not omitted and
    ''' not given a default.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property emailPriority() As System.Nullable(Of EmailPriority)
        Get
            Return Me.emailPriorityField
        End Get
        Set
            Me.emailPriorityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property replyTo() As String
        Get
            Return Me.replyToField
        End Get
        Set
            Me.replyToField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same three-state rule as bccSender: Nothing is written as nil and is distinct from False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property saveAsActivity() As System.Nullable(Of Boolean)
        Get
            Return Me.saveAsActivityField
        End Get
        Set
            Me.saveAsActivityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property senderDisplayName() As String
        Get
            Return Me.senderDisplayNameField
        End Get
        Set
            Me.senderDisplayNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property useSignature() As System.Nullable(Of Boolean)
        Get
            Return Me.useSignatureField
        End Get
        Set
            Me.useSignatureField = value
        End Set
    End Property
End Class

''' <summary>
''' A message aimed at explicit addresses or at one target record. It inherits the Email settings,
''' whose elements come before these in the output. The address lists are flattened arrays with one
''' element per address.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SingleEmailMessage
    Inherits Email
    
    Private bccAddressesField() As String
    
    Private ccAddressesField() As String
    
    Private charsetField As String
    
    Private documentAttachmentsField() As String
    
    Private htmlBodyField As String
    
    Private inReplyToField As String
    
    Private fileAttachmentsField() As EmailFileAttachment
    
    Private orgWideEmailAddressIdField As String
    
    Private plainTextBodyField As String
    
    Private referencesField As String
    
    Private targetObjectIdField As String
    
    Private templateIdField As String
    
    Private toAddressesField() As String
    
    Private whatIdField As String
    
    ''' <summary>
    ''' Three addresses become three sibling bccAddresses elements. IsNullable makes a Nothing entry
    ''' a nil element, while a Nothing array writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("bccAddresses", IsNullable:=true)>  _
    Public Property bccAddresses() As String()
        Get
            Return Me.bccAddressesField
        End Get
        Set
            Me.bccAddressesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ccAddresses", IsNullable:=true)>  _
    Public Property ccAddresses() As String()
        Get
            Return Me.ccAddressesField
        End Get
        Set
            Me.ccAddressesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property charset() As String
        Get
            Return Me.charsetField
        End Get
        Set
            Me.charsetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the address lists, this array has no IsNullable, so a Nothing entry is skipped
    ''' instead of written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("documentAttachments")>  _
    Public Property documentAttachments() As String()
        Get
            Return Me.documentAttachmentsField
        End Get
        Set
            Me.documentAttachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property htmlBody() As String
        Get
            Return Me.htmlBodyField
        End Get
        Set
            Me.htmlBodyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property inReplyTo() As String
        Get
            Return Me.inReplyToField
        End Get
        Set
            Me.inReplyToField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each EmailFileAttachment is nested as its own fileAttachments element with the attachment's
    ''' members inside. A Nothing array writes no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fileAttachments")>  _
    Public Property fileAttachments() As EmailFileAttachment()
        Get
            Return Me.fileAttachmentsField
        End Get
        Set
            Me.fileAttachmentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property orgWideEmailAddressId() As String
        Get
            Return Me.orgWideEmailAddressIdField
        End Get
        Set
            Me.orgWideEmailAddressIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property plainTextBody() As String
        Get
            Return Me.plainTextBodyField
        End Get
        Set
            Me.plainTextBodyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property references() As String
        Get
            Return Me.referencesField
        End Get
        Set
            Me.referencesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared here and not on Email; MassEmailMessage instead uses a plural targetObjectIds
    ''' array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property targetObjectId() As String
        Get
            Return Me.targetObjectIdField
        End Get
        Set
            Me.targetObjectIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as nil when Nothing, whereas MassEmailMessage.templateId, which has no IsNullable,
    ''' leaves the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property templateId() As String
        Get
            Return Me.templateIdField
        End Get
        Set
            Me.templateIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("toAddresses", IsNullable:=true)>  _
    Public Property toAddresses() As String()
        Get
            Return Me.toAddressesField
        End Get
        Set
            Me.toAddressesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property whatId() As String
        Get
            Return Me.whatIdField
        End Get
        Set
            Me.whatIdField = value
        End Set
    End Property
End Class

''' <summary>
''' One attachment: raw bytes, a content type, a file name and an optional inline flag. Only the
''' inline flag is guarded by a Specified switch, because it is a value type that could not
''' otherwise be left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class EmailFileAttachment
    
    Private bodyField() As Byte
    
    Private contentTypeField As String
    
    Private fileNameField As String
    
    ''' <summary>
    ''' Paired with inlineFieldSpecified. XmlSerializer treats a property named inlineSpecified as
    ''' the switch that decides whether inline is written at all.
    ''' </summary>
    Private inlineField As Boolean
    
    Private inlineFieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType base64Binary sends the bytes as base64 text; for example, a body of bytes 1, 2 and
    ''' 3 is written as AQID. Nothing becomes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property body() As Byte()
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property contentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No IsNullable, so a Nothing file name omits the element.
    ''' </summary>
    Public Property fileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this alone does not reach the XML; inlineSpecified must also be True. Inline True
    ''' with inlineSpecified False writes no inline element.
    ''' </summary>
    Public Property inline() As Boolean
        Get
            Return Me.inlineField
        End Get
        Set
            Me.inlineField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the switch itself out of the XML. When reading, the serializer sets it to
    ''' True if an inline element was present, so False after deserializing means the element was
    ''' absent, not that inline was false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property inlineSpecified() As Boolean
        Get
            Return Me.inlineFieldSpecified
        End Get
        Set
            Me.inlineFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' A message sent to a list of target records in one call. It inherits the Email settings and
''' replaces SingleEmailMessage's single IDs with arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class MassEmailMessage
    Inherits Email
    
    Private descriptionField As String
    
    Private targetObjectIdsField() As String
    
    Private templateIdField As String
    
    Private whatIdsField() As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened list with no IsNullable, so Nothing and an empty array both write no
    ''' targetObjectIds elements, and Nothing entries are skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("targetObjectIds")>  _
    Public Property targetObjectIds() As String()
        Get
            Return Me.targetObjectIdsField
        End Get
        Set
            Me.targetObjectIdsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No IsNullable here, so Nothing leaves the element out entirely, unlike the nil written by
    ''' SingleEmailMessage.templateId.
    ''' </summary>
    Public Property templateId() As String
        Get
            Return Me.templateIdField
        End Get
        Set
            Me.templateIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened like targetObjectIds, with one whatIds element per entry and Nothing entries
    ''' skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("whatIds")>  _
    Public Property whatIds() As String()
        Get
            Return Me.whatIdsField
        End Get
        Set
            Me.whatIdsField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply for one lead conversion: the IDs of the records involved, a success flag and any errors.
''' The ID properties are nullable elements, so an ID sent as nil reads back as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class LeadConvertResult
    
    Private accountIdField As String
    
    Private contactIdField As String
    
    Private errorsField() As [Error]
    
    Private leadIdField As String
    
    Private opportunityIdField As String
    
    Private successField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property accountId() As String
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property contactId() As String
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same flattened errors layout as the other result classes, with no wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors")>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property leadId() As String
        Get
            Return Me.leadIdField
        End Get
        Set
            Me.leadIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property opportunityId() As String
        Get
            Return Me.opportunityIdField
        End Get
        Set
            Me.opportunityIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain Boolean, so it is always written; an instance built in code starts as False.
    ''' </summary>
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
        End Set
    End Property
End Class

''' <summary>
''' The brackets are needed because Error is a VB keyword, while the XML type name stays Error. It
''' is the error entry used by LeadConvertResult, EmptyRecycleBinResult, UndeleteResult,
''' DeleteResult and ProcessResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class [Error]
    
    Private fieldsField() As String
    
    Private messageField As String
    
    Private statusCodeField As StatusCode
    
    ''' <summary>
    ''' IsNullable applies to each entry of this flattened array, so Nothing entries become nil
    ''' fields elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fields", IsNullable:=true)>  _
    Public Property fields() As String()
        Get
            Return Me.fieldsField
        End Get
        Set
            Me.fieldsField = value
        End Set
    End Property
    
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Not Nullable and with no Specified switch, so a statusCode element is always written, even
    ''' on an instance where it was never set.
    ''' </summary>
    Public Property statusCode() As StatusCode
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Input for one lead conversion. The four Boolean options are plain Booleans with no Specified
''' companions, so each is always sent; leaving doNotCreateOpportunity unset sends false. accountId,
''' contactId, opportunityName and ownerId are sent as nil when Nothing, while convertedStatus and
''' leadId are left out when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class LeadConvert
    
    Private accountIdField As String
    
    Private contactIdField As String
    
    Private convertedStatusField As String
    
    Private doNotCreateOpportunityField As Boolean
    
    Private leadIdField As String
    
    Private opportunityNameField As String
    
    Private overwriteLeadSourceField As Boolean
    
    Private ownerIdField As String
    
    Private sendNotificationEmailField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property accountId() As String
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property contactId() As String
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No IsNullable, so a Nothing status omits the element rather than sending nil.
    ''' </summary>
    Public Property convertedStatus() As String
        Get
            Return Me.convertedStatusField
        End Get
        Set
            Me.convertedStatusField = value
        End Set
    End Property
    
    Public Property doNotCreateOpportunity() As Boolean
        Get
            Return Me.doNotCreateOpportunityField
        End Get
        Set
            Me.doNotCreateOpportunityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No IsNullable, so a Nothing ID omits the element.
    ''' </summary>
    Public Property leadId() As String
        Get
            Return Me.leadIdField
        End Get
        Set
            Me.leadIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property opportunityName() As String
        Get
            Return Me.opportunityNameField
        End Get
        Set
            Me.opportunityNameField = value
        End Set
    End Property
    
    Public Property overwriteLeadSource() As Boolean
        Get
            Return Me.overwriteLeadSourceField
        End Get
        Set
            Me.overwriteLeadSourceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ownerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
        End Set
    End Property
    
    Public Property sendNotificationEmail() As Boolean
        Get
            Return Me.sendNotificationEmailField
        End Get
        Set
            Me.sendNotificationEmailField = value
        End Set
    End Property
End Class

''' <summary>
''' Per-record outcome with the record id, a success flag and errors, laid out the same as
''' UndeleteResult and DeleteResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class EmptyRecycleBinResult
    
    Private errorsField() As [Error]
    
    Private idField As String
    
    Private successField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("errors")>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable, so an id received as nil reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
        End Set
    End Property
End Class

''' <summary>
''' Same three members and serialization rules as EmptyRecycleBinResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class UndeleteResult
    
    Private errorsField() As [Error]
    
    Private idField As String
    
    Private successField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("errors")>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as UndeleteResult except for the IsNullable setting on errors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DeleteResult
    
    Private errorsField() As [Error]
    
    Private idField As String
    
    Private successField As Boolean
    
    ''' <summary>
    ''' Among the errors arrays here, only this one is marked IsNullable, so a Nothing entry is
    ''' written as a nil errors element, whereas the other result classes skip it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors", IsNullable:=true)>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
        End Set
    End Property
End Class

''' <summary>
''' Outcome of one process request: the entity and instance IDs, the instance status, actor and new
''' work item ID lists, errors and a success flag. All arrays are flattened with no wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class ProcessResult
    
    Private actorIdsField() As String
    
    Private entityIdField As String
    
    Private errorsField() As [Error]
    
    Private instanceIdField As String
    
    Private instanceStatusField As String
    
    Private newWorkitemIdsField() As String
    
    Private successField As Boolean
    
    ''' <summary>
    ''' No IsNullable, so Nothing entries are skipped and a Nothing array writes no actorIds
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("actorIds")>  _
    Public Property actorIds() As String()
        Get
            Return Me.actorIdsField
        End Get
        Set
            Me.actorIdsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property entityId() As String
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("errors")>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property instanceId() As String
        Get
            Return Me.instanceIdField
        End Get
        Set
            Me.instanceIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property instanceStatus() As String
        Get
            Return Me.instanceStatusField
        End Get
        Set
            Me.instanceStatusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike actorIds, this list is marked IsNullable, so a Nothing entry becomes a nil
    ''' newWorkitemIds element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("newWorkitemIds", IsNullable:=true)>  _
    Public Property newWorkitemIds() As String()
        Get
            Return Me.newWorkitemIdsField
        End Get
        Set
            Me.newWorkitemIdsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain Boolean, always written, and False on a fresh instance.
    ''' </summary>
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a field name with the default value given for it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeQuickActionDefaultValue
    
    Private defaultValueField As String
    
    Private fieldField As String
    
    ''' <summary>
    ''' IsNullable, so a default value sent as nil reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property defaultValue() As String
        Get
            Return Me.defaultValueField
        End Get
        Set
            Me.defaultValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No IsNullable, so a Nothing field name leaves the element out of written XML.
    ''' </summary>
    Public Property field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property
End Class
