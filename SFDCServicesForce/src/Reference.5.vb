Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' The XmlType namespace places every element of this type in urn:enterprise.soap.sforce.com, so
''' property names must match the service's element names exactly, including case.
''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class RelatedListColumn
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields hold the raw values. Assigning a field directly skips change notification, so
    ''' updates should go through the properties.
    ''' </summary>
    Private fieldField As String
    
    Private formatField As String
    
    Private labelField As String
    
    Private lookupIdField As String
    
    Private nameField As String
    
    ''' <summary>
    ''' IsNullable true writes a Nothing value as an empty element marked xsi:nil instead of
    ''' dropping it. Order 0 fixes this element first in the sequence. XmlSerializer requires an
    ''' Order on every element member once any member has one, so a new property here needs the next
    ''' number, 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler reading field sees the
            ' new value. There is no equality check, so assigning the same string again still
            ' raises the event.
            Me.fieldField = value
            Me.RaisePropertyChanged("field")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property format() As String
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
            Me.RaisePropertyChanged("format")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike field, format and lookupId, label has no IsNullable, so a Nothing label is left out
    ''' of the output rather than sent as nil. The name property at Order 4 behaves the same way.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property lookupId() As String
        Get
            Return Me.lookupIdField
        End Get
        Set
            Me.lookupIdField = value
            Me.RaisePropertyChanged("lookupId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class in the group declares its own copy of this event and its raiser rather than
    ''' sharing a base class, so a change to the notification pattern has to be made in every class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a subclass can raise notifications for its own properties. VB's RaiseEvent does
    ''' nothing when no handler is attached, so setters behave the same before anyone subscribes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs a column name with a sort direction. Because ascending is a Boolean, a missing ascending
''' element on read leaves it False, which cannot be told apart from an explicit false.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class RelatedListSort
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' As a value type this field starts False and can never be Nothing, so the ascending element
    ''' is always written.
    ''' </summary>
    Private ascendingField As Boolean
    
    Private columnField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ascending() As Boolean
        Get
            Return Me.ascendingField
        End Get
        Set
            Me.ascendingField = value
            Me.RaisePropertyChanged("ascending")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property column() As String
        Get
            Return Me.columnField
        End Get
        Set
            Me.columnField = value
            Me.RaisePropertyChanged("column")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Describes one record type's mapping with two Boolean flags, a layout id, a name, a list of
''' picklists with their allowed values, and the record type id. Elements are read and written in
''' Order 0 through 5.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class RecordTypeMapping
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both Boolean fields default to False, so a freshly built mapping reports available and
    ''' defaultRecordTypeMapping as False until set.
    ''' </summary>
    Private availableField As Boolean
    
    Private defaultRecordTypeMappingField As Boolean
    
    Private layoutIdField As String
    
    Private nameField As String
    
    ''' <summary>
    ''' Held as a plain array. Adding an entry means building and assigning a new array through the
    ''' property, not resizing this one in place.
    ''' </summary>
    Private picklistsForRecordTypeField() As PicklistForRecordType
    
    Private recordTypeIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property available() As Boolean
        Get
            Return Me.availableField
        End Get
        Set
            Me.availableField = value
            Me.RaisePropertyChanged("available")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property defaultRecordTypeMapping() As Boolean
        Get
            Return Me.defaultRecordTypeMappingField
        End Get
        Set
            Me.defaultRecordTypeMappingField = value
            Me.RaisePropertyChanged("defaultRecordTypeMapping")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property layoutId() As String
        Get
            Return Me.layoutIdField
        End Get
        Set
            Me.layoutIdField = value
            Me.RaisePropertyChanged("layoutId")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' A named XmlElement on an array flattens it: each PicklistForRecordType becomes its own
    ''' picklistsForRecordType element directly under the mapping, with no wrapper element. For
    ''' example, two picklists produce two sibling elements, and a Nothing or empty array produces
    ''' none. With IsNullable true, a Nothing entry inside the array is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("picklistsForRecordType", IsNullable:=true, Order:=4)>  _
    Public Property picklistsForRecordType() As PicklistForRecordType()
        Get
            Return Me.picklistsForRecordTypeField
        End Get
        Set
            ' Only replacing the whole array raises picklistsForRecordType. Changing an element
            ' inside the existing array raises nothing, because this setter is the only place the
            ' event is raised.
            Me.picklistsForRecordTypeField = value
            Me.RaisePropertyChanged("picklistsForRecordType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property recordTypeId() As String
        Get
            Return Me.recordTypeIdField
        End Get
        Set
            Me.recordTypeIdField = value
            Me.RaisePropertyChanged("recordTypeId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Ties one picklist name to the entries allowed for it. The picklistValues array follows
''' picklistName as flat, repeated picklistValues elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class PicklistForRecordType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private picklistNameField As String
    
    ''' <summary>
    ''' Same array rule as the mapping: only assigning a new array through picklistValues raises a
    ''' change notification.
    ''' </summary>
    Private picklistValuesField() As PicklistEntry
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property picklistName() As String
        Get
            Return Me.picklistNameField
        End Get
        Set
            Me.picklistNameField = value
            Me.RaisePropertyChanged("picklistName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("picklistValues", IsNullable:=true, Order:=1)>  _
    Public Property picklistValues() As PicklistEntry()
        Get
            Return Me.picklistValuesField
        End Get
        Set
            Me.picklistValuesField = value
            Me.RaisePropertyChanged("picklistValues")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for describeLayout. IsWrapped with WrapperName makes sObjectType and
''' recordTypeIds child elements of one describeLayout body element, while the two header fields
''' travel as SOAP headers. It has no change notification: its members are public fields set
''' directly or through the constructor.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeLayout", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeLayoutRequest
    
    ''' <summary>
    ''' Sent in the SOAP header in the service namespace, not in the body.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' XmlArrayItem names each entry packageVersions and disallows nil items, so the header holds
    ''' one packageVersions child per array entry.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' Body Order 0 places sObjectType first inside the describeLayout wrapper, ahead of the
    ''' record-type ids.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public sObjectType As String
    
    ''' <summary>
    ''' XmlElement flattens the array into repeated recordTypeIds elements. For example, ids
    ''' {"a","b"} give two sibling recordTypeIds elements after sObjectType, and a Nothing or empty
    ''' array gives none.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute("recordTypeIds")>  _
    Public recordTypeIds() As String
    
    ''' <summary>
    ''' Leaves every member Nothing, so the object can be created first and filled member by member.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns each argument to the field of the same name. The arrays are stored by reference, so
    ''' editing the caller's array after construction changes what this request sends.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal sObjectType As String, ByVal recordTypeIds() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.sObjectType = sObjectType
        Me.recordTypeIds = recordTypeIds
    End Sub
End Class

''' <summary>
''' Response contract. The describeLayoutResponse wrapper holds one result element, and
''' LimitInfoHeader is read from the SOAP header of the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeLayoutResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeLayoutResponse
    
    ''' <summary>
    ''' Each limitInfo child of the header becomes one entry of this array, and nil items are not
    ''' allowed.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' IsNullable true lets the reply carry result as an explicit nil element, which leaves result
    ''' as Nothing. Code reading result must allow for that.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public result As DescribeLayoutResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller build a response directly from a header array and a result, storing both by
    ''' reference.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As DescribeLayoutResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Top of the softphone layout tree: a result holds call types; each call type holds info fields,
''' screen-pop options and sections; each section holds items. No member here sets IsNullable, so
''' Nothing values are left out when written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeSoftphoneLayoutResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Flattened into repeated callTypes elements placed before id and name.
    ''' </summary>
    Private callTypesField() As DescribeSoftphoneLayoutCallType
    
    Private idField As String
    
    Private nameField As String
    
    ''' <summary>
    ''' A result with three call types carries three callTypes elements. Assigning Nothing or an
    ''' empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("callTypes", Order:=0)>  _
    Public Property callTypes() As DescribeSoftphoneLayoutCallType()
        Get
            Return Me.callTypesField
        End Get
        Set
            Me.callTypesField = value
            Me.RaisePropertyChanged("callTypes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Describes one call type. Three of its five members are arrays, flattened into repeated
''' infoFields, screenPopOptions and sections elements and interleaved with name at Order 1 and
''' screenPopsOpenWithin at Order 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeSoftphoneLayoutCallType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private infoFieldsField() As DescribeSoftphoneLayoutInfoField
    
    Private nameField As String
    
    ''' <summary>
    ''' Each entry is one screen-pop option, serialized as its own screenPopOptions element.
    ''' </summary>
    Private screenPopOptionsField() As DescribeSoftphoneScreenPopOption
    
    Private screenPopsOpenWithinField As String
    
    Private sectionsField() As DescribeSoftphoneLayoutSection
    
    <System.Xml.Serialization.XmlElementAttribute("infoFields", Order:=0)>  _
    Public Property infoFields() As DescribeSoftphoneLayoutInfoField()
        Get
            Return Me.infoFieldsField
        End Get
        Set
            Me.infoFieldsField = value
            Me.RaisePropertyChanged("infoFields")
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
    
    <System.Xml.Serialization.XmlElementAttribute("screenPopOptions", Order:=2)>  _
    Public Property screenPopOptions() As DescribeSoftphoneScreenPopOption()
        Get
            Return Me.screenPopOptionsField
        End Get
        Set
            Me.screenPopOptionsField = value
            Me.RaisePropertyChanged("screenPopOptions")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as plain text with no parsing or validation; whatever the reply holds is kept
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property screenPopsOpenWithin() As String
        Get
            Return Me.screenPopsOpenWithinField
        End Get
        Set
            Me.screenPopsOpenWithinField = value
            Me.RaisePropertyChanged("screenPopsOpenWithin")
        End Set
    End Property
    
    ''' <summary>
    ''' Sections come last, at Order 4, so on the wire all sections elements follow
    ''' screenPopsOpenWithin.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("sections", Order:=4)>  _
    Public Property sections() As DescribeSoftphoneLayoutSection()
        Get
            Return Me.sectionsField
        End Get
        Set
            Me.sectionsField = value
            Me.RaisePropertyChanged("sections")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps a single name so it can appear as one repeated infoFields element of a call type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeSoftphoneLayoutInfoField
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nameField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds three strings in the fixed order matchType, screenPopData, screenPopType. None is checked
''' against a set of allowed values here, so consumers have to interpret them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeSoftphoneScreenPopOption
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private matchTypeField As String
    
    Private screenPopDataField As String
    
    Private screenPopTypeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property matchType() As String
        Get
            Return Me.matchTypeField
        End Get
        Set
            Me.matchTypeField = value
            Me.RaisePropertyChanged("matchType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property screenPopData() As String
        Get
            Return Me.screenPopDataField
        End Get
        Set
            Me.screenPopDataField = value
            Me.RaisePropertyChanged("screenPopData")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property screenPopType() As String
        Get
            Return Me.screenPopTypeField
        End Get
        Set
            Me.screenPopTypeField = value
            Me.RaisePropertyChanged("screenPopType")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Associates an entity API name with the items shown for it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeSoftphoneLayoutSection
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private entityApiNameField As String
    
    ''' <summary>
    ''' Flattened into repeated items elements after entityApiName. Only reassigning the array
    ''' raises a notification.
    ''' </summary>
    Private itemsField() As DescribeSoftphoneLayoutItem
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property entityApiName() As String
        Get
            Return Me.entityApiNameField
        End Get
        Set
            Me.entityApiNameField = value
            Me.RaisePropertyChanged("entityApiName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("items", Order:=1)>  _
    Public Property items() As DescribeSoftphoneLayoutItem()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
            Me.RaisePropertyChanged("items")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds one item API name and nothing else, so a section's items array is in effect a list of
''' names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeSoftphoneLayoutItem
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private itemApiNameField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property itemApiName() As String
        Get
            Return Me.itemApiNameField
        End Get
        Set
            Me.itemApiNameField = value
            Me.RaisePropertyChanged("itemApiName")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has only header members and no body members, so the wrapped describeSoftphoneLayout body element
''' is sent empty and the call is driven by the session and package-version headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeSoftphoneLayout", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeSoftphoneLayoutRequest
    
    ''' <summary>
    ''' Same SOAP header placement as in describeLayoutRequest.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' Leaves both headers Nothing until they are assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both header values by reference without checking them, so a Nothing SessionHeader is
    ''' accepted here.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
    End Sub
End Class

''' <summary>
''' Same shape as describeLayoutResponse, differing only in the wrapper name and the result type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeSoftphoneLayoutResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeSoftphoneLayoutResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' A nil result element in the reply leaves this field Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public result As DescribeSoftphoneLayoutResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the limit-info array and result by reference, with no checks.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As DescribeSoftphoneLayoutResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class
