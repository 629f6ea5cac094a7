' Defines the XML and SOAP message shapes for describe-global, for the data-category describe
' calls and for a flexi-page describe result. Result types keep one private backing field per
' value behind a public property whose setter stores the value and then raises PropertyChanged, so
' bound listeners see every assignment, including those XmlSerializer makes while filling an
' instance from a response. Request classes are message contracts whose public fields become SOAP
' headers (session, package versions, locale) or wrapped body members. Response classes pair a
' LimitInfoHeader array with a result body. A call builds a request carrying a SessionHeader,
' sends it, and reads result objects whose properties were set in the element order fixed by each
' Order value.
Imports System.Xml.Serialization


''' <summary>
''' Holds one entry of the describe-global listing: a set of capability flags plus the name, labels
''' and key prefix of one object type. Boolean members default to False, so a flag whose element is
''' missing from the response reads as False and not as unknown; only the String members can tell a
''' missing element (Nothing) apart from a value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeGlobalSObjectResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' XmlSerializer reads and writes only public members, so these private fields are filled
    ''' through the property setters; assigning a field directly inside the class would skip the
    ''' change notification.
    ''' </summary>
    Private activateableField As Boolean
    
    Private createableField As Boolean
    
    Private customField As Boolean
    
    Private customSettingField As Boolean
    
    Private deletableField As Boolean
    
    Private deprecatedAndHiddenField As Boolean
    
    Private feedEnabledField As Boolean
    
    Private keyPrefixField As String
    
    Private labelField As String
    
    Private labelPluralField As String
    
    Private layoutableField As Boolean
    
    Private mergeableField As Boolean
    
    Private nameField As String
    
    Private queryableField As Boolean
    
    Private replicateableField As Boolean
    
    Private retrieveableField As Boolean
    
    Private searchableField As Boolean
    
    Private triggerableField As Boolean
    
    Private undeletableField As Boolean
    
    Private updateableField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property activateable() As Boolean
        Get
            ' The getter returns the stored value with no side effects; every property in this
            ' file follows the same get/set pattern and differs only in type, element order and
            ' the name it reports.
            Return Me.activateableField
        End Get
        Set
            ' The value is stored before notifying, so a handler that reads activateable from
            ' inside PropertyChanged already sees the new value.
            Me.activateableField = value
            ' The literal must equal the property name exactly, because bindings match on it;
            ' renaming the property without changing this string silently stops updates. No
            ' equality check comes first, so assigning the same value again still raises the
            ' event.
            Me.RaisePropertyChanged("activateable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property createable() As Boolean
        Get
            ' Order:=1 makes createable the second child element. Once any member of a type has an
            ' Order, XmlSerializer requires every serialized member to have one, so a property
            ' added here needs its own unique Order.
            Return Me.createableField
        End Get
        Set
            Me.createableField = value
            Me.RaisePropertyChanged("createable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property custom() As Boolean
        Get
            Return Me.customField
        End Get
        Set
            Me.customField = value
            Me.RaisePropertyChanged("custom")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property customSetting() As Boolean
        Get
            ' Element order here must match the order the response uses, so reordering the Order
            ' values rather than the declarations is what changes the wire layout.
            Return Me.customSettingField
        End Get
        Set
            Me.customSettingField = value
            Me.RaisePropertyChanged("customSetting")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property deletable() As Boolean
        Get
            Return Me.deletableField
        End Get
        Set
            Me.deletableField = value
            Me.RaisePropertyChanged("deletable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property deprecatedAndHidden() As Boolean
        Get
            Return Me.deprecatedAndHiddenField
        End Get
        Set
            Me.deprecatedAndHiddenField = value
            Me.RaisePropertyChanged("deprecatedAndHidden")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property feedEnabled() As Boolean
        Get
            Return Me.feedEnabledField
        End Get
        Set
            Me.feedEnabledField = value
            Me.RaisePropertyChanged("feedEnabled")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property keyPrefix() As String
        Get
            ' IsNullable:=true makes a Nothing keyPrefix serialize as an empty element marked
            ' xsi:nil instead of being left out, and a nil element read back sets the property to
            ' Nothing; no other member of this class has that setting.
            Return Me.keyPrefixField
        End Get
        Set
            Me.keyPrefixField = value
            Me.RaisePropertyChanged("keyPrefix")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property label() As String
        Get
            ' Without IsNullable, a Nothing label is omitted from the output entirely, and a
            ' missing label element leaves the property as Nothing after deserialization.
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property labelPlural() As String
        Get
            Return Me.labelPluralField
        End Get
        Set
            Me.labelPluralField = value
            Me.RaisePropertyChanged("labelPlural")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property layoutable() As Boolean
        Get
            Return Me.layoutableField
        End Get
        Set
            Me.layoutableField = value
            Me.RaisePropertyChanged("layoutable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property mergeable() As Boolean
        Get
            Return Me.mergeableField
        End Get
        Set
            Me.mergeableField = value
            Me.RaisePropertyChanged("mergeable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property name() As String
        Get
            ' name is the only String member here that reads naturally as a key for the listing;
            ' duplicate entries are not detected by this class, which keeps whatever value was set
            ' last.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property queryable() As Boolean
        Get
            Return Me.queryableField
        End Get
        Set
            Me.queryableField = value
            Me.RaisePropertyChanged("queryable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property replicateable() As Boolean
        Get
            Return Me.replicateableField
        End Get
        Set
            Me.replicateableField = value
            Me.RaisePropertyChanged("replicateable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property retrieveable() As Boolean
        Get
            Return Me.retrieveableField
        End Get
        Set
            Me.retrieveableField = value
            Me.RaisePropertyChanged("retrieveable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property searchable() As Boolean
        Get
            Return Me.searchableField
        End Get
        Set
            Me.searchableField = value
            Me.RaisePropertyChanged("searchable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property triggerable() As Boolean
        Get
            Return Me.triggerableField
        End Get
        Set
            Me.triggerableField = value
            Me.RaisePropertyChanged("triggerable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property undeletable() As Boolean
        Get
            Return Me.undeletableField
        End Get
        Set
            Me.undeletableField = value
            Me.RaisePropertyChanged("undeletable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property updateable() As Boolean
        Get
            ' updateable has Order:=19, the last of the twenty ordered elements (0 through 19), so
            ' a new element appended to this type would take Order:=20.
            Return Me.updateableField
        End Get
        Set
            Me.updateableField = value
            Me.RaisePropertyChanged("updateable")
        End Set
    End Property
    
    ''' <summary>
    ''' Each instance keeps its own subscriber list; handlers run synchronously on the thread that
    ''' performs the assignment, which may be the thread that deserializes the response.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived type can report changes to its own properties through the same event
    ''' and the same name convention.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so instances used without any
        ' binding only pay for the store and the call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeGlobal", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeGlobalRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' describeGlobalRequest has no body member, so the wrapped describeGlobal element goes out
    ''' empty and all input rides in the SessionHeader and PackageVersionHeader headers. The
    ''' parameterless constructor lets the message formatter create an instance before setting
    ''' fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The header objects and the array are stored by reference and not cloned, so editing the
    ''' caller's PackageVersion array before the call is sent changes what is sent.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeGlobalResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeGlobalResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As DescribeGlobalResult
    
    ''' <summary>
    ''' Unlike the data-category responses, result here is a single DescribeGlobalResult element
    ''' rather than an array; the LimitInfoHeader array comes from a header whose entries are
    ''' limitInfo children.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Used when a response is built by hand, for example in tests; both arguments are stored as
    ''' given, so Nothing stays Nothing.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As DescribeGlobalResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeDataCategoryGroupResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' categoryCount is an Integer, so a missing element leaves it at 0, which cannot be told apart
    ''' from a group that truly has zero categories.
    ''' </summary>
    Private categoryCountField As Integer
    
    Private descriptionField As String
    
    Private labelField As String
    
    Private nameField As String
    
    Private sobjectField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property categoryCount() As Integer
        Get
            ' Only assigning through the setter raises the event; the value comes straight from
            ' the field.
            Return Me.categoryCountField
        End Get
        Set
            Me.categoryCountField = value
            Me.RaisePropertyChanged("categoryCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property sobject() As String
        Get
            ' sobject names the object type the group belongs to, as a plain String; nothing here
            ' checks it against the describe-global list.
            Return Me.sobjectField
        End Get
        Set
            Me.sobjectField = value
            Me.RaisePropertyChanged("sobject")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same notification pattern as the other result types, raised after each field store.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeDataCategoryGroups", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeDataCategoryGroupsRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public LocaleOptions As LocaleOptions
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("sObjectType")>  _
    Public sObjectType() As String
    
    ''' <summary>
    ''' The sObjectType array carries an XmlElementAttribute, so each entry becomes its own
    ''' sObjectType element directly in the body with no wrapper element; for example an array of
    ''' two names yields two sibling sObjectType elements, and an empty or Nothing array yields
    ''' none.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' LocaleOptions travels as a header next to the session and package headers; each argument is
    ''' stored as given, including Nothing.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal LocaleOptions As LocaleOptions, ByVal sObjectType() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.LocaleOptions = LocaleOptions
        Me.sObjectType = sObjectType
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeDataCategoryGroupsResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeDataCategoryGroupsResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As DescribeDataCategoryGroupResult
    
    ''' <summary>
    ''' result is a repeated result element; callers reading it should handle both Nothing and an
    ''' empty array when the response carries no groups.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeDataCategoryGroupResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DataCategoryGroupSobjectTypePair
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One lookup key for the structures request: a data-category group name paired with the object
    ''' type it applies to. Both members are plain strings with no IsNullable, so a Nothing member
    ''' is left out of the request.
    ''' </summary>
    Private dataCategoryGroupNameField As String
    
    Private sobjectField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property dataCategoryGroupName() As String
        Get
            Return Me.dataCategoryGroupNameField
        End Get
        Set
            Me.dataCategoryGroupNameField = value
            Me.RaisePropertyChanged("dataCategoryGroupName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property sobject() As String
        Get
            Return Me.sobjectField
        End Get
        Set
            Me.sobjectField = value
            Me.RaisePropertyChanged("sobject")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeDataCategoryGroupStructureResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Describes one category group together with its tree of categories; the four String members
    ''' mirror DescribeDataCategoryGroupResult, but there is no categoryCount here, so a count must
    ''' be derived by walking topCategories.
    ''' </summary>
    Private descriptionField As String
    
    Private labelField As String
    
    Private nameField As String
    
    Private sobjectField As String
    
    Private topCategoriesField() As DataCategory
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property sobject() As String
        Get
            Return Me.sobjectField
        End Get
        Set
            Me.sobjectField = value
            Me.RaisePropertyChanged("sobject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("topCategories", Order:=4)>  _
    Public Property topCategories() As DataCategory()
        Get
            ' Each entry of topCategories is written as a repeated topCategories element with no
            ' wrapper, and each may carry its own childCategories, so the full tree hangs from
            ' this array. Replacing an element of the returned array in place does not raise
            ' PropertyChanged; only assigning a new array does.
            Return Me.topCategoriesField
        End Get
        Set
            Me.topCategoriesField = value
            Me.RaisePropertyChanged("topCategories")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DataCategory
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' DataCategory is recursive: childCategories holds instances of the same type, so
    ''' serialization walks the tree depth first and the object graph must be acyclic for it to
    ''' finish.
    ''' </summary>
    Private childCategoriesField() As DataCategory
    
    Private labelField As String
    
    Private nameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("childCategories", Order:=0)>  _
    Public Property childCategories() As DataCategory()
        Get
            ' Getter hands out the stored array itself, so changes to its items bypass
            ' notification. A leaf category has a Nothing or empty childCategories.
            Return Me.childCategoriesField
        End Get
        Set
            ' Assigning a new child array raises a single notification for childCategories;
            ' changes deeper in the tree notify only on the DataCategory that changed.
            Me.childCategoriesField = value
            Me.RaisePropertyChanged("childCategories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property name() As String
        Get
            ' name and label are plain strings; nothing in this class keeps names unique within a
            ' parent's children.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Notifications do not bubble: a parent DataCategory raises nothing when a child's
        ' property changes, so a bound tree view needs a handler per node.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeDataCategoryGroupStructures", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeDataCategoryGroupStructuresRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public LocaleOptions As LocaleOptions
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("pairs")>  _
    Public pairs() As DataCategoryGroupSobjectTypePair
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=1)>  _
    Public topCategoriesOnly As Boolean
    
    ''' <summary>
    ''' Body members go out in Order: pairs first, then topCategoriesOnly. topCategoriesOnly is a
    ''' Boolean value, so it is always written and defaults to False when the parameterless
    ''' constructor is used.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores each argument as given; the pairs array is shared with the caller, and each pair must
    ''' already hold its group name and object type before the request is sent.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal LocaleOptions As LocaleOptions, ByVal pairs() As DataCategoryGroupSobjectTypePair, ByVal topCategoriesOnly As Boolean)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.LocaleOptions = LocaleOptions
        Me.pairs = pairs
        Me.topCategoriesOnly = topCategoriesOnly
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeDataCategoryGroupStructuresResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeDataCategoryGroupStructuresResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As DescribeDataCategoryGroupStructureResult
    
    ''' <summary>
    ''' Each element of result corresponds to one described group structure, read as a repeated
    ''' result element in the body.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeDataCategoryGroupStructureResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeFlexiPageResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Describes one flexi page: identifier, label, name, a list of quick actions and a set of
    ''' regions.
    ''' </summary>
    Private idField As String
    
    Private labelField As String
    
    Private nameField As String
    
    Private quickActionListField() As DescribeQuickActionListItemResult
    
    Private regionsField() As DescribeFlexiPageRegion
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property id() As String
        Get
            ' id is a String and is stored as received, with no format check.
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=3), _
     System.Xml.Serialization.XmlArrayItemAttribute("quickActionListItems", IsNullable:=false)>  _
    Public Property quickActionList() As DescribeQuickActionListItemResult()
        Get
            ' quickActionList uses XmlArrayAttribute, so it is written as one quickActionList
            ' wrapper holding quickActionListItems children; IsNullable:=false means Nothing
            ' entries are not written as nil items.
            Return Me.quickActionListField
        End Get
        Set
            Me.quickActionListField = value
            Me.RaisePropertyChanged("quickActionList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("regions", Order:=4)>  _
    Public Property regions() As DescribeFlexiPageRegion()
        Get
            ' regions, by contrast, has no wrapper: each DescribeFlexiPageRegion becomes a
            ' repeated regions element, so the two arrays in this class have different XML shapes
            ' and must not swap attributes.
            Return Me.regionsField
        End Get
        Set
            ' As with the other array properties, only assigning a new array raises
            ' PropertyChanged; changing an element of the existing array does not.
            Me.regionsField = value
            Me.RaisePropertyChanged("regions")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same notification as in the other result types; with no subscriber the call has no
        ' effect.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
