' Defines two XML-serializable data classes, Approval and AppMenuItem, which are both derived from
' sObject and typed in the namespace urn:sobject.enterprise.soap.sforce.com. Each holds its values
' in private backing fields and exposes them through public properties that XmlSerializer reads
' and writes as ordered elements. Every setter only stores the value and then calls
' RaisePropertyChanged with that property's name, so any notification logic lives outside these
' classes. Each Nullable value type (dates, booleans, the integer sort order) is paired with an
' XmlIgnore'd Specified flag. Following the XmlSerializer convention, that flag decides whether
' the element is written at all, and callers must set it themselves.
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' The XmlType namespace applies to the type as a whole, so child elements of an Approval are
''' qualified with this namespace unless a containing serializer overrides it. Serializable makes
''' the private fields below, not the properties, the unit of binary or SOAP formatter
''' serialization. DebuggerStepThrough makes the debugger skip over these accessors when stepping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Approval
    Inherits sObject

    ''' <summary>
    ''' String fields have no Specified companion; a Nothing value is still emitted, as a nil
    ''' element, because each property is marked IsNullable.
    ''' </summary>
    Private approveCommentField As String

    ''' <summary>
    ''' The related User object and the plain id in createdByIdField are kept separately; assigning
    ''' one never updates the other, so a caller that sets both must keep them consistent.
    ''' </summary>
    Private createdByField As User

    Private createdByIdField As String

    ''' <summary>
    ''' A Nothing here means "no value", but it only reaches the XML as xsi:nil when
    ''' createdDateFieldSpecified is True; otherwise the element is left out entirely.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)

    ''' <summary>
    ''' Backing flag for CreatedDateSpecified; it defaults to False, so a new Approval omits
    ''' CreatedDate until something sets it.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    Private ownerField As User

    Private ownerIdField As String

    ''' <summary>
    ''' The parent is typed as Contract, and ParentId holds its id separately; both are serialized
    ''' independently as Parent and ParentId.
    ''' </summary>
    Private parentField As Contract

    Private parentIdField As String

    Private requestCommentField As String

    Private statusField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Order numbers fix the element sequence within this class and start again at 0 here.
    ''' XmlSerializer writes the members inherited from sObject before these ones, and once one
    ''' element declares an Order, every serialized element of the type must declare one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApproveComment() As String
        Get
            Return Me.approveCommentField
        End Get
        Set(value As String)
            Me.approveCommentField = value
            ' The literal string is not checked against the property name by the compiler, so
            ' renaming the property means editing this string by hand as well.
            RaisePropertyChanged("ApproveComment")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(value As User)
            Me.createdByField = value
            RaisePropertyChanged("CreatedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(value As String)
            Me.createdByIdField = value
            RaisePropertyChanged("CreatedById")
        End Set
    End Property

    ''' <summary>
    ''' IsNullable:=true together with CreatedDateSpecified gives three wire states: the element is
    ''' absent (Specified False), nil (Specified True with Nothing), or carries the date (Specified
    ''' True with a value).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(value As System.Nullable(Of Date))
            ' Only the value changes here; CreatedDateSpecified keeps its old state. Assigning a
            ' date while the flag is False still leaves the element out of the XML.
            Me.createdDateField = value
            RaisePropertyChanged("CreatedDate")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, yet XmlSerializer still finds it by its name
    ''' suffix. On serialization it reads the flag, and on deserialization it sets the flag to True
    ''' whenever a CreatedDate element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(value As Boolean)
            ' Raising a change for the flag separately lets listeners see when a value becomes
            ' included or excluded even though the date did not change.
            Me.createdDateFieldSpecified = value
            RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' IsDeleted follows the same pattern as CreatedDate. A False value is only written when
    ''' IsDeletedSpecified is True, so False and "not sent" stay distinguishable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
            RaisePropertyChanged("IsDeleted")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDeletedFieldSpecified = value
            RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property

    ''' <summary>
    ''' LastModifiedBy and LastModifiedById are another independent object/id pair, with Order 5 and
    ''' 6 keeping the object element ahead of its id.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(value As User)
            Me.lastModifiedByField = value
            RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(value As String)
            Me.lastModifiedByIdField = value
            RaisePropertyChanged("LastModifiedById")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
            RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
            RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Owner carries a full User, while OwnerId at Order 9 carries only the id; either can be
    ''' Nothing without affecting the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set(value As User)
            Me.ownerField = value
            RaisePropertyChanged("Owner")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set(value As String)
            Me.ownerIdField = value
            RaisePropertyChanged("OwnerId")
        End Set
    End Property

    ''' <summary>
    ''' Setting Parent to Nothing emits a nil Parent element rather than omitting it, because
    ''' reference types have no Specified flag here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Parent() As Contract
        Get
            Return Me.parentField
        End Get
        Set(value As Contract)
            Me.parentField = value
            RaisePropertyChanged("Parent")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set(value As String)
            Me.parentIdField = value
            RaisePropertyChanged("ParentId")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property RequestComment() As String
        Get
            Return Me.requestCommentField
        End Get
        Set(value As String)
            Me.requestCommentField = value
            RaisePropertyChanged("RequestComment")
        End Set
    End Property

    ''' <summary>
    ''' Status is free text at this level; no set of allowed values is enforced by the setter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set(value As String)
            Me.statusField = value
            RaisePropertyChanged("Status")
        End Set
    End Property

    ''' <summary>
    ''' SystemModstamp is the last element (Order 14) of Approval, so any new property added after
    ''' it needs Order 15 or higher to keep the sequence unique.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.systemModstampField = value
            RaisePropertyChanged("SystemModstamp")
        End Set
    End Property

    ''' <summary>
    ''' Example: SystemModstamp set to a date with SystemModstampSpecified left False writes no
    ''' SystemModstamp element; setting the flag to True makes the same date appear as the final
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(value As Boolean)
            Me.systemModstampFieldSpecified = value
            RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

''' <summary>
''' AppMenuItem uses the same attributes and namespace as Approval. Its own Order sequence runs from
''' 0 to 33, with the Specified flags taking no Order because they are never written as elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AppMenuItem
    Inherits sObject

    ''' <summary>
    ''' Each field below backs exactly one property; the properties add nothing beyond storing the
    ''' value and raising a change by name.
    ''' </summary>
    Private canvasAccessMethodField As String

    ''' <summary>
    ''' CanvasEnabled is a tri-state Nullable(Of Boolean). Its wire presence is governed by
    ''' canvasEnabledFieldSpecified, not by whether the value is Nothing.
    ''' </summary>
    Private canvasEnabledField As System.Nullable(Of Boolean)

    Private canvasEnabledFieldSpecified As Boolean

    Private canvasReferenceIdField As String

    Private canvasSelectedLocationsField As String

    Private canvasUrlField As String

    ''' <summary>
    ''' The createdBy pair repeats the Approval pattern: a User object and a string id that are
    ''' serialized separately and never synchronized.
    ''' </summary>
    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private descriptionField As String

    Private iconUrlField As String

    Private infoUrlField As String

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' isRegisteredDeviceOnlyField and isUsingAdminAuthorizationField each have their own Specified
    ''' flag, so either can be sent without the other.
    ''' </summary>
    Private isRegisteredDeviceOnlyField As System.Nullable(Of Boolean)

    Private isRegisteredDeviceOnlyFieldSpecified As Boolean

    Private isUsingAdminAuthorizationField As System.Nullable(Of Boolean)

    Private isUsingAdminAuthorizationFieldSpecified As Boolean

    Private labelField As String

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    Private logoUrlField As String

    Private mobileAppBinaryIdField As String

    Private mobileAppInstallUrlField As String

    Private mobileAppInstalledDateField As System.Nullable(Of Date)

    Private mobileAppInstalledDateFieldSpecified As Boolean

    Private mobileAppInstalledVersionField As String

    Private mobileAppVerField As String

    Private mobileDeviceTypeField As String

    Private mobileMinOsVerField As String

    Private mobilePlatformField As String

    Private mobileStartUrlField As String

    Private nameField As String

    Private namespacePrefixField As String

    ''' <summary>
    ''' The only integer member, and it also uses a Nullable plus Specified pair so that 0 can be
    ''' sent explicitly instead of being confused with "absent".
    ''' </summary>
    Private sortOrderField As System.Nullable(Of Integer)

    Private sortOrderFieldSpecified As Boolean

    Private startUrlField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private typeField As String

    ''' <summary>
    ''' The ordering restarts at 0 for this class. CanvasAccessMethod is therefore the first element
    ''' written after the inherited sObject elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CanvasAccessMethod() As String
        Get
            Return Me.canvasAccessMethodField
        End Get
        Set(value As String)
            Me.canvasAccessMethodField = value
            RaisePropertyChanged("CanvasAccessMethod")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CanvasEnabled() As System.Nullable(Of Boolean)
        Get
            Return Me.canvasEnabledField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.canvasEnabledField = value
            ' Changing CanvasEnabled does not alter CanvasEnabledSpecified, so toggling the value
            ' alone has no effect on the XML if the flag is still False.
            RaisePropertyChanged("CanvasEnabled")
        End Set
    End Property

    ''' <summary>
    ''' Set by XmlSerializer to True when a CanvasEnabled element is read; callers that build an
    ''' AppMenuItem for sending must set it themselves.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CanvasEnabledSpecified() As Boolean
        Get
            Return Me.canvasEnabledFieldSpecified
        End Get
        Set(value As Boolean)
            Me.canvasEnabledFieldSpecified = value
            RaisePropertyChanged("CanvasEnabledSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CanvasReferenceId() As String
        Get
            Return Me.canvasReferenceIdField
        End Get
        Set(value As String)
            Me.canvasReferenceIdField = value
            RaisePropertyChanged("CanvasReferenceId")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CanvasSelectedLocations() As String
        Get
            Return Me.canvasSelectedLocationsField
        End Get
        Set(value As String)
            Me.canvasSelectedLocationsField = value
            RaisePropertyChanged("CanvasSelectedLocations")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CanvasUrl() As String
        Get
            Return Me.canvasUrlField
        End Get
        Set(value As String)
            Me.canvasUrlField = value
            RaisePropertyChanged("CanvasUrl")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(value As User)
            Me.createdByField = value
            RaisePropertyChanged("CreatedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(value As String)
            Me.createdByIdField = value
            RaisePropertyChanged("CreatedById")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.createdDateField = value
            RaisePropertyChanged("CreatedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.createdDateFieldSpecified = value
            RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Description, IconUrl, InfoUrl and the other string properties below send a nil element when
    ''' Nothing, since none of them has a Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set(value As String)
            Me.descriptionField = value
            RaisePropertyChanged("Description")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property IconUrl() As String
        Get
            Return Me.iconUrlField
        End Get
        Set(value As String)
            Me.iconUrlField = value
            RaisePropertyChanged("IconUrl")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property InfoUrl() As String
        Get
            Return Me.infoUrlField
        End Get
        Set(value As String)
            Me.infoUrlField = value
            RaisePropertyChanged("InfoUrl")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
            RaisePropertyChanged("IsDeleted")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDeletedFieldSpecified = value
            RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property

    ''' <summary>
    ''' A False here is only transmitted when IsRegisteredDeviceOnlySpecified is True, and the same
    ''' holds for IsUsingAdminAuthorization below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property IsRegisteredDeviceOnly() As System.Nullable(Of Boolean)
        Get
            Return Me.isRegisteredDeviceOnlyField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isRegisteredDeviceOnlyField = value
            RaisePropertyChanged("IsRegisteredDeviceOnly")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsRegisteredDeviceOnlySpecified() As Boolean
        Get
            Return Me.isRegisteredDeviceOnlyFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isRegisteredDeviceOnlyFieldSpecified = value
            RaisePropertyChanged("IsRegisteredDeviceOnlySpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property IsUsingAdminAuthorization() As System.Nullable(Of Boolean)
        Get
            Return Me.isUsingAdminAuthorizationField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isUsingAdminAuthorizationField = value
            RaisePropertyChanged("IsUsingAdminAuthorization")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsUsingAdminAuthorizationSpecified() As Boolean
        Get
            Return Me.isUsingAdminAuthorizationFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isUsingAdminAuthorizationFieldSpecified = value
            RaisePropertyChanged("IsUsingAdminAuthorizationSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Label sits at Order 14, between the admin-authorization flag and LastModifiedBy; renumbering
    ''' any member means rechecking that no two elements share an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Label() As String
        Get
            Return Me.labelField
        End Get
        Set(value As String)
            Me.labelField = value
            RaisePropertyChanged("Label")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(value As User)
            Me.lastModifiedByField = value
            RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(value As String)
            Me.lastModifiedByIdField = value
            RaisePropertyChanged("LastModifiedById")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
            RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
            RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property LogoUrl() As String
        Get
            Return Me.logoUrlField
        End Get
        Set(value As String)
            Me.logoUrlField = value
            RaisePropertyChanged("LogoUrl")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property MobileAppBinaryId() As String
        Get
            Return Me.mobileAppBinaryIdField
        End Get
        Set(value As String)
            Me.mobileAppBinaryIdField = value
            RaisePropertyChanged("MobileAppBinaryId")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property MobileAppInstallUrl() As String
        Get
            Return Me.mobileAppInstallUrlField
        End Get
        Set(value As String)
            Me.mobileAppInstallUrlField = value
            RaisePropertyChanged("MobileAppInstallUrl")
        End Set
    End Property

    ''' <summary>
    ''' MobileAppInstalledDate is the only date in this class besides the audit dates, and it
    ''' follows the same pattern of value plus Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property MobileAppInstalledDate() As System.Nullable(Of Date)
        Get
            Return Me.mobileAppInstalledDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.mobileAppInstalledDateField = value
            RaisePropertyChanged("MobileAppInstalledDate")
        End Set
    End Property

    ''' <summary>
    ''' On deserialization this becomes True only if the element appeared in the XML, whether as a
    ''' real date or as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MobileAppInstalledDateSpecified() As Boolean
        Get
            Return Me.mobileAppInstalledDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.mobileAppInstalledDateFieldSpecified = value
            RaisePropertyChanged("MobileAppInstalledDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The version strings here (MobileAppInstalledVersion, MobileAppVer, MobileMinOsVer) are
    ''' opaque text; nothing in this class parses or compares them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property MobileAppInstalledVersion() As String
        Get
            Return Me.mobileAppInstalledVersionField
        End Get
        Set(value As String)
            Me.mobileAppInstalledVersionField = value
            RaisePropertyChanged("MobileAppInstalledVersion")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property MobileAppVer() As String
        Get
            Return Me.mobileAppVerField
        End Get
        Set(value As String)
            Me.mobileAppVerField = value
            RaisePropertyChanged("MobileAppVer")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property MobileDeviceType() As String
        Get
            Return Me.mobileDeviceTypeField
        End Get
        Set(value As String)
            Me.mobileDeviceTypeField = value
            RaisePropertyChanged("MobileDeviceType")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property MobileMinOsVer() As String
        Get
            Return Me.mobileMinOsVerField
        End Get
        Set(value As String)
            Me.mobileMinOsVerField = value
            RaisePropertyChanged("MobileMinOsVer")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property MobilePlatform() As String
        Get
            Return Me.mobilePlatformField
        End Get
        Set(value As String)
            Me.mobilePlatformField = value
            RaisePropertyChanged("MobilePlatform")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property MobileStartUrl() As String
        Get
            Return Me.mobileStartUrlField
        End Get
        Set(value As String)
            Me.mobileStartUrlField = value
            RaisePropertyChanged("MobileStartUrl")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(value As String)
            Me.nameField = value
            RaisePropertyChanged("Name")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set(value As String)
            Me.namespacePrefixField = value
            RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property

    ''' <summary>
    ''' Example: SortOrder = 3 with SortOrderSpecified = True writes a SortOrder element of 3. With
    ''' the flag True and SortOrder = Nothing, it writes a nil element. With the flag False, nothing
    ''' is written whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property SortOrder() As System.Nullable(Of Integer)
        Get
            Return Me.sortOrderField
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Assigning the value leaves SortOrderSpecified unchanged, so code that sets SortOrder
            ' for sending must also set SortOrderSpecified = True.
            Me.sortOrderField = value
            RaisePropertyChanged("SortOrder")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortOrderSpecified() As Boolean
        Get
            Return Me.sortOrderFieldSpecified
        End Get
        Set(value As Boolean)
            Me.sortOrderFieldSpecified = value
            RaisePropertyChanged("SortOrderSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property StartUrl() As String
        Get
            Return Me.startUrlField
        End Get
        Set(value As String)
            Me.startUrlField = value
            RaisePropertyChanged("StartUrl")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.systemModstampField = value
            RaisePropertyChanged("SystemModstamp")
        End Set
    End Property

    ''' <summary>
    ''' SystemModstampSpecified is the last Specified flag in the class; like the others, it has no
    ''' Order and is never written as an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(value As Boolean)
            Me.systemModstampFieldSpecified = value
            RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The brackets escape Type, which is a reserved word in Visual Basic. The property is still
    ''' named Type, and XmlSerializer uses that name for the element, which is the last one (Order
    ''' 33).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property [Type]() As String
        Get
            Return Me.typeField
        End Get
        Set(value As String)
            Me.typeField = value
            ' The notification string is the plain name "Type" without brackets, matching how the
            ' property name appears outside source code.
            RaisePropertyChanged("Type")
        End Set
    End Property
End Class
