Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel



''' <summary>
''' Holds a file attached to an email as raw bytes, plus an optional content type, file name and
''' inline flag. XmlType puts its elements in the urn:enterprise.soap.sforce.com namespace, and
''' DebuggerStepThrough makes the debugger step over its accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class EmailFileAttachment
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for body; the property hands out and accepts this array by reference, so a
    ''' caller that changes the array after assigning it changes what is serialized.
    ''' </summary>
    Private bodyField() As Byte
    
    Private contentTypeField As String
    
    Private fileNameField As String
    
    Private inlineField As Boolean
    
    ''' <summary>
    ''' Backing store for inlineSpecified; it starts False, so inline is left out of the XML until a
    ''' caller sets this.
    ''' </summary>
    Private inlineFieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType base64Binary writes the bytes as base64 text. IsNullable true writes a Nothing
    ''' array as an empty element marked xsi:nil instead of leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=0)>  _
    Public Property body() As Byte()
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            ' The event is raised only after the field is assigned, so a handler that reads body
            ' sees the new array.
            Me.RaisePropertyChanged("body")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable true: a Nothing contentType is sent as an xsi:nil element, while a Nothing
    ''' fileName below is simply omitted because it lacks this flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property contentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
            Me.RaisePropertyChanged("contentType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property fileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
            Me.RaisePropertyChanged("fileName")
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean can't be Nothing, so XmlSerializer writes this element only when inlineSpecified
    ''' is True. For example, inline = True with inlineSpecified = False sends no inline element at
    ''' all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property inline() As Boolean
        Get
            Return Me.inlineField
        End Get
        Set
            Me.inlineField = value
            Me.RaisePropertyChanged("inline")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. The serializer finds it by the xxxSpecified naming
    ''' pattern and uses it to decide whether to emit inline. On reading, it is set to True when an
    ''' inline element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property inlineSpecified() As Boolean
        Get
            Return Me.inlineFieldSpecified
        End Get
        Set
            Me.inlineFieldSpecified = value
            Me.RaisePropertyChanged("inlineSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' With no subscribers attached, RaiseEvent does nothing, so setters work the same whether or
    ''' not anything is listening.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter calls this with no check for an unchanged value, so assigning the same value
    ''' twice raises the event twice. The string passed must match the property name exactly,
    ''' because listeners use it to identify the changed property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A mass email that inherits Email, so it can be placed in sendEmailRequest.messages, which is
''' typed as Email. It declares no RaisePropertyChanged of its own; its setters call the one it
''' inherits from Email.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class MassEmailMessage
    Inherits Email
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Backing store for targetObjectIds; it is stored and returned by reference, like every array
    ''' field here.
    ''' </summary>
    Private targetObjectIdsField() As String
    
    Private templateIdField As String
    
    Private whatIdsField() As String
    
    ''' <summary>
    ''' Order starts again at 0 in this derived class. XmlSerializer writes the elements inherited
    ''' from Email before these four.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    ''' <summary>
    ''' Naming the element on an array property writes each id as its own repeated targetObjectIds
    ''' element with no wrapper. An empty or Nothing array writes no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("targetObjectIds", Order:=1)>  _
    Public Property targetObjectIds() As String()
        Get
            Return Me.targetObjectIdsField
        End Get
        Set
            Me.targetObjectIdsField = value
            Me.RaisePropertyChanged("targetObjectIds")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property templateId() As String
        Get
            Return Me.templateIdField
        End Get
        Set
            Me.templateIdField = value
            Me.RaisePropertyChanged("templateId")
        End Set
    End Property
    
    ''' <summary>
    ''' Like targetObjectIds, each entry becomes a sibling whatIds element. Nothing entries are not
    ''' written as nil because IsNullable is not set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("whatIds", Order:=3)>  _
    Public Property whatIds() As String()
        Get
            Return Me.whatIdsField
        End Get
        Set
            Me.whatIdsField = value
            Me.RaisePropertyChanged("whatIds")
        End Set
    End Property
End Class

''' <summary>
''' WCF message contract for the sendEmail call. IsWrapped puts the body members inside a sendEmail
''' element in the enterprise namespace. EditorBrowsable Advanced hides the type from default
''' IntelliSense lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="sendEmail", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class sendEmailRequest
    
    ''' <summary>
    ''' Sent as a SOAP header in the enterprise namespace, separate from the wrapped body.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' Each Email in the array is written as its own messages element inside the sendEmail wrapper.
    ''' Entries can be derived types such as MassEmailMessage.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("messages")>  _
    Public messages() As Email
    
    ''' <summary>
    ''' WCF needs a parameterless constructor to build an instance when reading a message; both
    ''' fields stay Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header and array references as given, without copying. Changes to the caller's
    ''' array after construction appear in the request.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal messages() As Email)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.messages = messages
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="sendEmailResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class sendEmailResponse
    
    ''' <summary>
    ''' A header array: XmlArrayItem writes one limitInfo child element per entry inside the header.
    ''' IsNullable false means no entry is written as an xsi:nil item.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Each SendEmailResult is read from its own repeated result element inside the
    ''' sendEmailResponse wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As SendEmailResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both members by reference; used when building a response in code rather than reading
    ''' one off the wire.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As SendEmailResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' One entry of a performQuickActions call: the context id, the quick action name, and the records
''' it acts on.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class PerformQuickActionRequest
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for contextId; its property is IsNullable, so Nothing is sent as an xsi:nil
    ''' element rather than omitted.
    ''' </summary>
    Private contextIdField As String
    
    Private quickActionNameField As String
    
    Private recordsField() As sObject
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property contextId() As String
        Get
            Return Me.contextIdField
        End Get
        Set
            Me.contextIdField = value
            Me.RaisePropertyChanged("contextId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property quickActionName() As String
        Get
            Return Me.quickActionNameField
        End Get
        Set
            Me.quickActionNameField = value
            Me.RaisePropertyChanged("quickActionName")
        End Set
    End Property
    
    ''' <summary>
    ''' On an array, IsNullable applies to each item. A Nothing entry in records is written as an
    ''' empty records element marked xsi:nil, so entry positions are kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("records", IsNullable:=true, Order:=2)>  _
    Public Property records() As sObject()
        Get
            Return Me.recordsField
        End Get
        Set
            Me.recordsField = value
            Me.RaisePropertyChanged("records")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the outcome of one quick action: flags, error list, and the ids returned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class PerformQuickActionResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private createdField As Boolean
    
    ''' <summary>
    ''' Error is bracketed because it is a Visual Basic keyword; the brackets let it be used as a
    ''' type name.
    ''' </summary>
    Private errorsField() As [Error]
    
    Private feedItemIdsField() As String
    
    Private idsField() As String
    
    Private successField As Boolean
    
    ''' <summary>
    ''' created and success are plain Booleans with no Specified companion. They are always written,
    ''' with False included, and read as False when the element is missing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property created() As Boolean
        Get
            Return Me.createdField
        End Get
        Set
            Me.createdField = value
            Me.RaisePropertyChanged("created")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("errors", Order:=1)>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
            Me.RaisePropertyChanged("errors")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing entries in feedItemIds and ids are written as nil elements. Errors has no
    ''' IsNullable, so its Nothing entries are skipped instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("feedItemIds", IsNullable:=true, Order:=2)>  _
    Public Property feedItemIds() As String()
        Get
            Return Me.feedItemIdsField
        End Get
        Set
            Me.feedItemIdsField = value
            Me.RaisePropertyChanged("feedItemIds")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ids", IsNullable:=true, Order:=3)>  _
    Public Property ids() As String()
        Get
            Return Me.idsField
        End Get
        Set
            Me.idsField = value
            Me.RaisePropertyChanged("ids")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            Me.RaisePropertyChanged("success")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for performQuickActions. It carries eleven optional SOAP header fields and one
''' body array; a header field left as Nothing is one the caller has not set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="performQuickActions", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class performQuickActionsRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AssignmentRuleHeader As AssignmentRuleHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public MruHeader As MruHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public StreamingEnabledHeader As StreamingEnabledHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AllOrNoneHeader As AllOrNoneHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingHeader As DebuggingHeader
    
    ''' <summary>
    ''' Written as a PackageVersionHeader element with one packageVersions child per entry; no entry
    ''' is written as xsi:nil.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public EmailHeader As EmailHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public OwnerChangeOptions As OwnerChangeOptions
    
    ''' <summary>
    ''' Each PerformQuickActionRequest becomes a quickActions element inside the performQuickActions
    ''' wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("quickActions")>  _
    Public quickActions() As PerformQuickActionRequest
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the field order. Because each parameter has a distinct type, passing
    ''' arguments in the wrong position fails to compile rather than silently filling the wrong
    ''' header.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AssignmentRuleHeader As AssignmentRuleHeader, ByVal MruHeader As MruHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal AllOrNoneHeader As AllOrNoneHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal EmailHeader As EmailHeader, ByVal OwnerChangeOptions As OwnerChangeOptions, ByVal quickActions() As PerformQuickActionRequest)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.AssignmentRuleHeader = AssignmentRuleHeader
        Me.MruHeader = MruHeader
        Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
        Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
        Me.StreamingEnabledHeader = StreamingEnabledHeader
        Me.AllOrNoneHeader = AllOrNoneHeader
        Me.DebuggingHeader = DebuggingHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.EmailHeader = EmailHeader
        Me.OwnerChangeOptions = OwnerChangeOptions
        Me.quickActions = quickActions
    End Sub
End Class

''' <summary>
''' Response contract for performQuickActions: limit information arrives as a header, and the
''' results arrive as repeated result elements in the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="performQuickActionsResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class performQuickActionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As PerformQuickActionResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As PerformQuickActionResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Describes one quick action with nineteen optional or required elements, Order 0 through 18. Most
''' are IsNullable, so on reading, an xsi:nil element and a missing element both leave the property
''' as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeQuickActionResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A Nullable enum with IsNullable true: Nothing is written as xsi:nil, and a nil element reads
    ''' back as Nothing. Check HasValue before using Value.
    ''' </summary>
    Private accessLevelRequiredField As System.Nullable(Of ShareAccessLevel)
    
    Private canvasApplicationNameField As String
    
    Private colorsField() As DescribeColor
    
    Private contextSobjectTypeField As String
    
    Private defaultValuesField() As DescribeQuickActionDefaultValue
    
    ''' <summary>
    ''' Backing store for height. A Nullable Integer lets an absent or nil height stay Nothing
    ''' instead of turning into 0, and width below works the same way.
    ''' </summary>
    Private heightField As System.Nullable(Of Integer)
    
    Private iconNameField As String
    
    Private iconUrlField As String
    
    Private iconsField() As DescribeIcon
    
    Private labelField As String
    
    Private layoutField() As DescribeLayoutSection
    
    Private miniIconUrlField As String
    
    Private nameField As String
    
    Private targetParentFieldField As String
    
    Private targetRecordTypeIdField As String
    
    Private targetSobjectTypeField As String
    
    Private typeField As String
    
    Private visualforcePageNameField As String
    
    Private widthField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property accessLevelRequired() As System.Nullable(Of ShareAccessLevel)
        Get
            Return Me.accessLevelRequiredField
        End Get
        Set
            Me.accessLevelRequiredField = value
            Me.RaisePropertyChanged("accessLevelRequired")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property canvasApplicationName() As String
        Get
            Return Me.canvasApplicationNameField
        End Get
        Set
            Me.canvasApplicationNameField = value
            Me.RaisePropertyChanged("canvasApplicationName")
        End Set
    End Property
    
    ''' <summary>
    ''' colors has no IsNullable, so a Nothing array or Nothing entries write no colors elements at
    ''' all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("colors", Order:=2)>  _
    Public Property colors() As DescribeColor()
        Get
            Return Me.colorsField
        End Get
        Set
            Me.colorsField = value
            Me.RaisePropertyChanged("colors")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property contextSobjectType() As String
        Get
            Return Me.contextSobjectTypeField
        End Get
        Set
            Me.contextSobjectTypeField = value
            Me.RaisePropertyChanged("contextSobjectType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("defaultValues", IsNullable:=true, Order:=4)>  _
    Public Property defaultValues() As DescribeQuickActionDefaultValue()
        Get
            Return Me.defaultValuesField
        End Get
        Set
            Me.defaultValuesField = value
            Me.RaisePropertyChanged("defaultValues")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property height() As System.Nullable(Of Integer)
        Get
            Return Me.heightField
        End Get
        Set
            Me.heightField = value
            Me.RaisePropertyChanged("height")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property iconName() As String
        Get
            Return Me.iconNameField
        End Get
        Set
            Me.iconNameField = value
            Me.RaisePropertyChanged("iconName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property iconUrl() As String
        Get
            Return Me.iconUrlField
        End Get
        Set
            Me.iconUrlField = value
            Me.RaisePropertyChanged("iconUrl")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("icons", Order:=8)>  _
    Public Property icons() As DescribeIcon()
        Get
            Return Me.iconsField
        End Get
        Set
            Me.iconsField = value
            Me.RaisePropertyChanged("icons")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    ''' <summary>
    ''' Each DescribeLayoutSection is written as a repeated layout element; an empty array writes
    ''' none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("layout", Order:=10)>  _
    Public Property layout() As DescribeLayoutSection()
        Get
            Return Me.layoutField
        End Get
        Set
            Me.layoutField = value
            Me.RaisePropertyChanged("layout")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property miniIconUrl() As String
        Get
            Return Me.miniIconUrlField
        End Get
        Set
            Me.miniIconUrlField = value
            Me.RaisePropertyChanged("miniIconUrl")
        End Set
    End Property
    
    ''' <summary>
    ''' name, label and type lack IsNullable, so a Nothing value leaves the element out instead of
    ''' sending xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property targetParentField() As String
        Get
            Return Me.targetParentFieldField
        End Get
        Set
            Me.targetParentFieldField = value
            Me.RaisePropertyChanged("targetParentField")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property targetRecordTypeId() As String
        Get
            Return Me.targetRecordTypeIdField
        End Get
        Set
            Me.targetRecordTypeIdField = value
            Me.RaisePropertyChanged("targetRecordTypeId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property targetSobjectType() As String
        Get
            Return Me.targetSobjectTypeField
        End Get
        Set
            Me.targetSobjectTypeField = value
            Me.RaisePropertyChanged("targetSobjectType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("type")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property visualforcePageName() As String
        Get
            Return Me.visualforcePageNameField
        End Get
        Set
            Me.visualforcePageNameField = value
            Me.RaisePropertyChanged("visualforcePageName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property width() As System.Nullable(Of Integer)
        Get
            Return Me.widthField
        End Get
        Set
            Me.widthField = value
            Me.RaisePropertyChanged("width")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs a field name with a default value and is carried in
''' DescribeQuickActionResult.defaultValues.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeQuickActionDefaultValue
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private defaultValueField As String
    
    Private fieldField As String
    
    ''' <summary>
    ''' defaultValue may be sent as xsi:nil, but field is omitted entirely when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property defaultValue() As String
        Get
            Return Me.defaultValueField
        End Get
        Set
            Me.defaultValueField = value
            Me.RaisePropertyChanged("defaultValue")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("field")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for describeQuickActions. It carries three SOAP headers and a body of plain
''' quick action name strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeQuickActions", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeQuickActionsRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public LocaleOptions As LocaleOptions
    
    ''' <summary>
    ''' Each name becomes a quickActions element inside the describeQuickActions wrapper; a Nothing
    ''' array sends an empty wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("quickActions")>  _
    Public quickActions() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores every argument by reference; any header left Nothing here stays unset.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal LocaleOptions As LocaleOptions, ByVal quickActions() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.LocaleOptions = LocaleOptions
        Me.quickActions = quickActions
    End Sub
End Class

''' <summary>
''' Response contract for describeQuickActions: limit information comes as a header, and each
''' DescribeQuickActionResult comes as its own result element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeQuickActionsResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeQuickActionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As DescribeQuickActionResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeQuickActionResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Holds the label, name and type of an available quick action, in elements Order 0 to 2. None is
''' IsNullable, so Nothing strings are left out of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeAvailableQuickActionResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private labelField As String
    
    Private nameField As String
    
    Private typeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("type")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
