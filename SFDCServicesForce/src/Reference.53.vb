' Record classes that XmlSerializer maps to and from elements in the
' urn:sobject.enterprise.soap.sforce.com namespace. Each class derives from sObject and keeps one
' private backing field per property. Every property setter stores the value first, then calls the
' base class's RaisePropertyChanged with the property's code name. Date, Boolean and Integer
' columns are wrapped in Nullable and paired with an XmlIgnore'd ...Specified flag; the serializer
' checks that flag to decide whether to write the element, and sets it when the element is read
' back. The classes refer to one another: EmailServicesAddress holds an EmailServicesFunction
' beside its FunctionId, DomainSite holds a Domain and a Site beside their ids, and several
' classes hold User objects beside id strings, but no code keeps any such pair in step. No
' property validates its input, so Nothing, empty strings and repeated assignments are all stored
' as given and still raise a notification.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' These attributes place EmailServicesFunction in the urn:sobject.enterprise.soap.sforce.com XML
''' type namespace, so changing that string changes how the type is identified when written as an
''' sObject. Serializable allows runtime serialization of its fields, and DebuggerStepThrough makes
''' the debugger step over its accessors. Addresses holds related records, and EmailServicesAddress
''' points back to this type through its Function and FunctionId properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class EmailServicesFunction
    Inherits sObject
    
    ''' <summary>
    ''' The setter stores this and every other string field in this class exactly as assigned. No
    ''' property trims its value, checks it against a set of allowed actions or rejects Nothing, so
    ''' an empty or misspelled value goes into the XML unchanged and any checking has to happen
    ''' outside this class.
    ''' </summary>
    Private addressInactiveActionField As String
    
    ''' <summary>
    ''' Related addresses are held as a QueryResult rather than a typed list. The field stays
    ''' Nothing until deserialization or a caller fills it, and because the element is marked
    ''' IsNullable, Nothing is written as an xsi:nil element instead of being left out.
    ''' </summary>
    Private addressesField As QueryResult
    
    Private apexClassIdField As String
    
    Private attachmentOptionField As String
    
    Private authenticationFailureActionField As String
    
    Private authorizationFailureActionField As String
    
    Private authorizedSendersField As String
    
    ''' <summary>
    ''' createdByField and createdByIdField are separate fields with separate setters. Assigning a
    ''' User does not copy its id into CreatedById, nor the reverse, so code that needs both values
    ''' must set both.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nothing means no date is held, but whether the CreatedDate element is written at all is
    ''' decided separately by createdDateFieldSpecified.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' This follows the XmlSerializer Specified convention for CreatedDate. When the flag is False,
    ''' the CreatedDate element is skipped on output whatever createdDateField holds, and the
    ''' serializer sets the flag to True when it reads a CreatedDate element.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private errorRoutingAddressField As String
    
    Private functionInactiveActionField As String
    
    Private functionNameField As String
    
    ''' <summary>
    ''' This is a three-state flag: True, False or Nothing. Nothing with isActiveFieldSpecified True
    ''' is written as a nil element, while a Specified of False omits the element even when the
    ''' value is True.
    ''' </summary>
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    ''' <summary>
    ''' The same value-plus-Specified pairing repeats for every Boolean and Date field below. Each
    ''' pair must be set together, because neither setter touches the other field.
    ''' </summary>
    Private isAuthenticationRequiredField As System.Nullable(Of Boolean)
    
    Private isAuthenticationRequiredFieldSpecified As Boolean
    
    Private isErrorRoutingEnabledField As System.Nullable(Of Boolean)
    
    Private isErrorRoutingEnabledFieldSpecified As Boolean
    
    Private isTextAttachmentsAsBinaryField As System.Nullable(Of Boolean)
    
    Private isTextAttachmentsAsBinaryFieldSpecified As Boolean
    
    Private isTlsRequiredField As System.Nullable(Of Boolean)
    
    Private isTlsRequiredFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private overLimitActionField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AddressInactiveAction() As String
        Get
            ' Like every getter in this file, it returns the backing field as stored, with no
            ' default, creation or conversion, so a freshly constructed instance reads Nothing
            ' here.
            Return Me.addressInactiveActionField
        End Get
        Set
            ' Each setter stores first and notifies second, so a listener reached through
            ' RaisePropertyChanged that reads the property back sees the new value. There is no
            ' equality check, so assigning the same value twice raises two notifications.
            Me.addressInactiveActionField = value
            ' The string passed is the property's code name, not an XML element name. If the
            ' property is renamed and this literal is not, listeners that match on the name
            ' receive a name that no longer exists.
            MyBase.RaisePropertyChanged("AddressInactiveAction")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Addresses() As QueryResult
        Get
            Return Me.addressesField
        End Get
        Set
            ' Replacing the whole QueryResult raises "Addresses". Nothing here links the stored
            ' object back to this function or checks that its records belong to it.
            Me.addressesField = value
            MyBase.RaisePropertyChanged("Addresses")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ApexClassId() As String
        Get
            Return Me.apexClassIdField
        End Get
        Set
            Me.apexClassIdField = value
            MyBase.RaisePropertyChanged("ApexClassId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property AttachmentOption() As String
        Get
            Return Me.attachmentOptionField
        End Get
        Set
            Me.attachmentOptionField = value
            MyBase.RaisePropertyChanged("AttachmentOption")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property AuthenticationFailureAction() As String
        Get
            Return Me.authenticationFailureActionField
        End Get
        Set
            Me.authenticationFailureActionField = value
            MyBase.RaisePropertyChanged("AuthenticationFailureAction")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property AuthorizationFailureAction() As String
        Get
            Return Me.authorizationFailureActionField
        End Get
        Set
            Me.authorizationFailureActionField = value
            MyBase.RaisePropertyChanged("AuthorizationFailureAction")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property AuthorizedSenders() As String
        Get
            Return Me.authorizedSendersField
        End Get
        Set
            Me.authorizedSendersField = value
            MyBase.RaisePropertyChanged("AuthorizedSenders")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' Order 7 places CreatedBy directly before CreatedById (Order 8). The Order values 0
            ' through 22 in this class follow declaration order, and XmlSerializer requires Order
            ' on every element of a class once any member uses it, so any new serialized property
            ' needs its own value.
            Me.createdByField = value
            MyBase.RaisePropertyChanged("CreatedBy")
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
            MyBase.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Assigning a date does not set CreatedDateSpecified. For example, CreatedDate =
            ' someDate with the flag left False writes no CreatedDate element, while CreatedDate =
            ' Nothing with the flag True writes an element marked nil.
            Me.createdDateField = value
            MyBase.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it only because
            ' its name is the value property's name plus "Specified", so renaming either property
            ' silently breaks the pairing.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' This raises its own notification, separate from the CreatedDate one, so setting the
            ' value and the flag produces two notifications in whatever order the caller assigns
            ' them.
            Me.createdDateFieldSpecified = value
            MyBase.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property ErrorRoutingAddress() As String
        Get
            ' This is read independently of IsErrorRoutingEnabled; no code here ties the address
            ' to whether routing is switched on, or requires a value when it is.
            Return Me.errorRoutingAddressField
        End Get
        Set
            Me.errorRoutingAddressField = value
            MyBase.RaisePropertyChanged("ErrorRoutingAddress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property FunctionInactiveAction() As String
        Get
            Return Me.functionInactiveActionField
        End Get
        Set
            Me.functionInactiveActionField = value
            MyBase.RaisePropertyChanged("FunctionInactiveAction")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property FunctionName() As String
        Get
            Return Me.functionNameField
        End Get
        Set
            ' The function name is stored as given and is not compared with any other field.
            ' Nothing in this class links it to ApexClassId, which is kept as a separate string.
            Me.functionNameField = value
            MyBase.RaisePropertyChanged("FunctionName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            ' Setting IsActive = True leaves IsActiveSpecified unchanged. For an instance built in
            ' code the flag starts as False, so the value is not written unless IsActiveSpecified
            ' is also set to True.
            Me.isActiveField = value
            MyBase.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            ' Setting this to False after IsActive was assigned drops the IsActive element from
            ' the output but keeps the stored value, so reading IsActive still returns it.
            Me.isActiveFieldSpecified = value
            MyBase.RaisePropertyChanged("IsActiveSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property IsAuthenticationRequired() As System.Nullable(Of Boolean)
        Get
            Return Me.isAuthenticationRequiredField
        End Get
        Set
            ' This is stored independently of AuthenticationFailureAction; turning it on or off
            ' changes neither that action string nor its Specified flag.
            Me.isAuthenticationRequiredField = value
            MyBase.RaisePropertyChanged("IsAuthenticationRequired")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsAuthenticationRequiredSpecified() As Boolean
        Get
            Return Me.isAuthenticationRequiredFieldSpecified
        End Get
        Set
            Me.isAuthenticationRequiredFieldSpecified = value
            MyBase.RaisePropertyChanged("IsAuthenticationRequiredSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property IsErrorRoutingEnabled() As System.Nullable(Of Boolean)
        Get
            Return Me.isErrorRoutingEnabledField
        End Get
        Set
            ' Enabling error routing does not check that ErrorRoutingAddress holds anything, since
            ' the two properties are stored and serialized separately.
            Me.isErrorRoutingEnabledField = value
            MyBase.RaisePropertyChanged("IsErrorRoutingEnabled")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsErrorRoutingEnabledSpecified() As Boolean
        Get
            Return Me.isErrorRoutingEnabledFieldSpecified
        End Get
        Set
            Me.isErrorRoutingEnabledFieldSpecified = value
            MyBase.RaisePropertyChanged("IsErrorRoutingEnabledSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property IsTextAttachmentsAsBinary() As System.Nullable(Of Boolean)
        Get
            Return Me.isTextAttachmentsAsBinaryField
        End Get
        Set
            ' Like the other Nullable flags, this takes Nothing as a distinct state from False,
            ' and the Specified flag below still controls whether the element is sent.
            Me.isTextAttachmentsAsBinaryField = value
            MyBase.RaisePropertyChanged("IsTextAttachmentsAsBinary")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsTextAttachmentsAsBinarySpecified() As Boolean
        Get
            Return Me.isTextAttachmentsAsBinaryFieldSpecified
        End Get
        Set
            Me.isTextAttachmentsAsBinaryFieldSpecified = value
            MyBase.RaisePropertyChanged("IsTextAttachmentsAsBinarySpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property IsTlsRequired() As System.Nullable(Of Boolean)
        Get
            Return Me.isTlsRequiredField
        End Get
        Set
            ' Only the backing field changes here; IsTlsRequiredSpecified must be set separately
            ' for the value to reach the XML.
            Me.isTlsRequiredField = value
            MyBase.RaisePropertyChanged("IsTlsRequired")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsTlsRequiredSpecified() As Boolean
        Get
            Return Me.isTlsRequiredFieldSpecified
        End Get
        Set
            Me.isTlsRequiredFieldSpecified = value
            MyBase.RaisePropertyChanged("IsTlsRequiredSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            ' LastModifiedBy and LastModifiedById are independent, like the CreatedBy pair, so
            ' assigning one leaves the other as it was.
            Me.lastModifiedByField = value
            MyBase.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            MyBase.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' As with CreatedDate, assigning a date here leaves LastModifiedDateSpecified
            ' untouched, so output depends on that flag being set as well.
            Me.lastModifiedDateField = value
            MyBase.RaisePropertyChanged("LastModifiedDate")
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
            MyBase.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property OverLimitAction() As String
        Get
            Return Me.overLimitActionField
        End Get
        Set
            ' This is stored verbatim beside the other action strings. Nothing checks whether it
            ' matches the values used by AddressInactiveAction or FunctionInactiveAction.
            Me.overLimitActionField = value
            MyBase.RaisePropertyChanged("OverLimitAction")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' SystemModstamp carries Order 22, so it is always the last element written for this
            ' class when its flag allows it to be written at all.
            Me.systemModstampField = value
            MyBase.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' This is the last Specified flag in the class. Each Nullable property above has
            ' exactly one such flag and no setter updates them, so the caller is responsible for
            ' all of them.
            Me.systemModstampFieldSpecified = value
            MyBase.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class EmailServicesAddress
    Inherits sObject
    
    ''' <summary>
    ''' EmailServicesAddress describes one address record bound to an EmailServicesFunction.
    ''' Function holds the object and FunctionId its id string, with no code keeping them
    ''' consistent. Its Order values run 0 through 13 in declaration order, and its dates and flag
    ''' use the same Specified pairing as EmailServicesFunction.
    ''' </summary>
    Private authorizedSendersField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' emailDomainNameField and localPartField are separate strings, and nothing in this class
    ''' joins them or checks either one's format.
    ''' </summary>
    Private emailDomainNameField As String
    
    ''' <summary>
    ''' This holds a whole EmailServicesFunction, which can itself hold an Addresses QueryResult. A
    ''' serialized address can therefore nest its function and that function's related records, and
    ''' Nothing is written as a nil element.
    ''' </summary>
    Private functionField As EmailServicesFunction
    
    Private functionIdField As String
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private localPartField As String
    
    ''' <summary>
    ''' Unlike the CreatedBy and LastModifiedBy pairs, the run-as user is kept only as an id string,
    ''' with no companion User property.
    ''' </summary>
    Private runAsUserIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AuthorizedSenders() As String
        Get
            Return Me.authorizedSendersField
        End Get
        Set
            ' AuthorizedSenders exists on both this class and EmailServicesFunction. The two are
            ' stored independently, and nothing here merges them or prefers one over the other.
            Me.authorizedSendersField = value
            MyBase.RaisePropertyChanged("AuthorizedSenders")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            MyBase.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            MyBase.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            MyBase.RaisePropertyChanged("CreatedDate")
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
            MyBase.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property EmailDomainName() As String
        Get
            Return Me.emailDomainNameField
        End Get
        Set
            Me.emailDomainNameField = value
            MyBase.RaisePropertyChanged("EmailDomainName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property [Function]() As EmailServicesFunction
        Get
            ' Function is bracketed because it is a Visual Basic keyword. The brackets are not
            ' part of the name, so both the XML element and the notification use Function.
            Return Me.functionField
        End Get
        Set
            ' Replacing the function object leaves FunctionId as it was, so after this assignment
            ' the two may refer to different functions until FunctionId is also set.
            Me.functionField = value
            MyBase.RaisePropertyChanged("Function")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property FunctionId() As String
        Get
            Return Me.functionIdField
        End Get
        Set
            Me.functionIdField = value
            MyBase.RaisePropertyChanged("FunctionId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            ' This address's own IsActive flag is separate from its function's IsActive; no code
            ' combines them when deciding what is written.
            Me.isActiveField = value
            MyBase.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            Me.isActiveFieldSpecified = value
            MyBase.RaisePropertyChanged("IsActiveSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            MyBase.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            MyBase.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            MyBase.RaisePropertyChanged("LastModifiedDate")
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
            MyBase.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property LocalPart() As String
        Get
            Return Me.localPartField
        End Get
        Set
            ' LocalPart is stored as given; an empty string is written as an empty element, while
            ' Nothing is written as a nil element.
            Me.localPartField = value
            MyBase.RaisePropertyChanged("LocalPart")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property RunAsUserId() As String
        Get
            Return Me.runAsUserIdField
        End Get
        Set
            ' This accepts any string, including Nothing; no lookup confirms that the id names an
            ' existing user.
            Me.runAsUserIdField = value
            MyBase.RaisePropertyChanged("RunAsUserId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' As in the other classes, the timestamp is written only when SystemModstampSpecified
            ' is True, whatever this field holds.
            Me.systemModstampField = value
            MyBase.RaisePropertyChanged("SystemModstamp")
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
            MyBase.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class DomainSite
    Inherits sObject
    
    ''' <summary>
    ''' DomainSite links a Domain and a Site through paired object and id properties, Domain with
    ''' DomainId and Site with SiteId. It also holds a path prefix string and audit fields, with
    ''' Order values running 0 through 11.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Domain object can carry its own DomainSites QueryResult, so serializing a DomainSite with
    ''' Domain set nests that domain and any related records it holds.
    ''' </summary>
    Private domainField As Domain
    
    Private domainIdField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' The path prefix is stored verbatim; no code checks its content or format, and an empty value
    ''' is written as an empty element.
    ''' </summary>
    Private pathPrefixField As String
    
    Private siteField As Site
    
    Private siteIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            MyBase.RaisePropertyChanged("CreatedBy")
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
            MyBase.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            MyBase.RaisePropertyChanged("CreatedDate")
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
            MyBase.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Domain() As Domain
        Get
            Return Me.domainField
        End Get
        Set
            ' Setting Domain leaves DomainId unchanged, and setting DomainId leaves Domain
            ' unchanged, so the two can disagree until both are assigned.
            Me.domainField = value
            MyBase.RaisePropertyChanged("Domain")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property DomainId() As String
        Get
            Return Me.domainIdField
        End Get
        Set
            Me.domainIdField = value
            MyBase.RaisePropertyChanged("DomainId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            MyBase.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            MyBase.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            MyBase.RaisePropertyChanged("LastModifiedDate")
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
            MyBase.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property PathPrefix() As String
        Get
            Return Me.pathPrefixField
        End Get
        Set
            ' This setter raises "PathPrefix" even when the new value equals the old one, like
            ' every setter in this file.
            Me.pathPrefixField = value
            MyBase.RaisePropertyChanged("PathPrefix")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Site() As Site
        Get
            Return Me.siteField
        End Get
        Set
            ' Site and SiteId follow the same rule as Domain and DomainId: two separate fields,
            ' each updated only by its own setter.
            Me.siteField = value
            MyBase.RaisePropertyChanged("Site")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property SiteId() As String
        Get
            Return Me.siteIdField
        End Get
        Set
            Me.siteIdField = value
            MyBase.RaisePropertyChanged("SiteId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            MyBase.RaisePropertyChanged("SystemModstamp")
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
            MyBase.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Domain
    Inherits sObject
    
    ''' <summary>
    ''' Domain describes a domain record whose main string is exposed as Domain1 in code but written
    ''' and read as the element Domain. DomainSites holds related DomainSite records as a
    ''' QueryResult, and Order values run 0 through 9.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' domain1Field holds the string carried by the XML element Domain, which is a String and
    ''' distinct from the Domain class itself.
    ''' </summary>
    Private domain1Field As String
    
    Private domainSitesField As QueryResult
    
    Private domainTypeField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            MyBase.RaisePropertyChanged("CreatedBy")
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
            MyBase.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            MyBase.RaisePropertyChanged("CreatedDate")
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
            MyBase.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Domain", IsNullable:=true, Order:=3)>  _
    Public Property Domain1() As String
        Get
            ' The XmlElement attribute's first argument names the element Domain, so the XML uses
            ' Domain while code uses Domain1. Renaming this property does not change the XML, but
            ' changing that argument does.
            Return Me.domain1Field
        End Get
        Set
            Me.domain1Field = value
            ' The notification uses the code name Domain1, not the XML element name Domain, so
            ' listeners that match on names must look for Domain1.
            MyBase.RaisePropertyChanged("Domain1")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property DomainSites() As QueryResult
        Get
            Return Me.domainSitesField
        End Get
        Set
            ' DomainSites is replaced as a whole object. Nothing here sets each nested
            ' DomainSite's Domain or DomainId to point back at this record.
            Me.domainSitesField = value
            MyBase.RaisePropertyChanged("DomainSites")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property DomainType() As String
        Get
            Return Me.domainTypeField
        End Get
        Set
            ' DomainType is a free string with no check against a list of types; Nothing is
            ' written as a nil element.
            Me.domainTypeField = value
            MyBase.RaisePropertyChanged("DomainType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            MyBase.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            MyBase.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            MyBase.RaisePropertyChanged("LastModifiedDate")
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
            MyBase.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            MyBase.RaisePropertyChanged("SystemModstamp")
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
            MyBase.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class DocumentAttachmentMap
    Inherits sObject
    
    ''' <summary>
    ''' DocumentAttachmentMap is a small mapping record with creation audit fields, a DocumentId, a
    ''' ParentId and an optional DocumentSequence. Unlike the other classes it has no LastModified
    ''' or SystemModstamp members, and its Order values run 0 through 5.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private documentIdField As String
    
    ''' <summary>
    ''' An integer position kept as a Nullable with a Specified flag. For example, DocumentSequence
    ''' = 2 with DocumentSequenceSpecified left False writes no DocumentSequence element, while
    ''' setting both writes the element with the value 2.
    ''' </summary>
    Private documentSequenceField As System.Nullable(Of Integer)
    
    Private documentSequenceFieldSpecified As Boolean
    
    ''' <summary>
    ''' ParentId and DocumentId are plain id strings with no companion object properties, so unlike
    ''' CreatedBy there is no nested record to keep in step with them.
    ''' </summary>
    Private parentIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            MyBase.RaisePropertyChanged("CreatedBy")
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
            MyBase.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            MyBase.RaisePropertyChanged("CreatedDate")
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
            MyBase.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property DocumentId() As String
        Get
            Return Me.documentIdField
        End Get
        Set
            Me.documentIdField = value
            MyBase.RaisePropertyChanged("DocumentId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property DocumentSequence() As System.Nullable(Of Integer)
        Get
            Return Me.documentSequenceField
        End Get
        Set
            ' No range check is applied, so zero, negative or repeated sequence numbers are stored
            ' and sent as given, and ordering among maps sharing a parent is not enforced here.
            Me.documentSequenceField = value
            MyBase.RaisePropertyChanged("DocumentSequence")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DocumentSequenceSpecified() As Boolean
        Get
            Return Me.documentSequenceFieldSpecified
        End Get
        Set
            ' Setting this to True with DocumentSequence still Nothing writes the element as nil
            ' rather than omitting it.
            Me.documentSequenceFieldSpecified = value
            MyBase.RaisePropertyChanged("DocumentSequenceSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            ' ParentId is the last element (Order 5). Assigning it does not check that DocumentId
            ' is set or that the pair is unique.
            Me.parentIdField = value
            MyBase.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class
