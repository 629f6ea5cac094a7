' Defines the SOAP message contracts for the describeTheme call and the XML-serializable classes
' that hold a layout describe result, all in the urn:enterprise.soap.sforce.com namespace.
' describeThemeRequest carries a SessionHeader and PackageVersionHeader as SOAP headers and a list
' of object type names as its body. describeThemeResponse returns a LimitInfoHeader header and an
' array of DescribeThemeItem. The layout classes nest from the top down: DescribeLayoutResult
' holds DescribeLayout entries, a layout holds sections, a section holds rows, a row holds items,
' and an item holds components, with ReportChartComponent as a component subtype. Each
' property-based class keeps every value in a private field and raises PropertyChanged from the
' setter. The Order arguments on the XML attributes fix the sequence of child elements on the
' wire.
Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Dispatcher
Imports System.ServiceModel.Channels


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeTheme", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Partial Public Class describeThemeRequest
    
    '''<summary>
    '''A field holding the SOAP Header value to be serialized by clients and read by services.
    '''</summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    '''<summary>
    '''A field holding the SOAP Header value to be serialized by clients and read by services.
    '''</summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    '''<summary>
    '''A field holding the SOAP Body value to be serialized by clients and read by services.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("sobjectType")>  _
    Public sobjectType() As String
    
    '''<summary>
    '''Initializes a new instance of the <see cref="describeThemeRequest" /> class.
    '''</summary>
    Public Sub New()
        ' The parameterless constructor leaves SessionHeader, PackageVersionHeader and sobjectType
        ' as Nothing, so a request built this way has no header values and no body items until the
        ' caller assigns them.
        MyBase.New
    End Sub
    
    '''<summary>
    '''Initializes a new instance of the <see cref="describeThemeRequest" /> class.
    '''</summary>
    Public Sub New( _
                ByVal SessionHeader As SessionHeader,  _
                ByVal PackageVersionHeader() As PackageVersion,  _
                ByVal sobjectType() As String)
        ' Chains to Object's constructor before the assignments; no argument is checked, so a
        ' Nothing header or array is stored as Nothing.
        MyBase.New
        ' Each parameter has the same name as a field, so the Me. prefix is what makes the
        ' assignment reach the field; without it the parameter would be assigned to itself and the
        ' field would stay Nothing.
        Me.SessionHeader = SessionHeader
        ' The caller's array reference is stored, not a copy, so changes the caller later makes to
        ' its elements are visible through this request. Each entry is written as a
        ' packageVersions item inside the PackageVersionHeader header.
        Me.PackageVersionHeader = PackageVersionHeader
        ' XmlElementAttribute on an array makes XmlSerializer write each entry as its own
        ' sobjectType element with no wrapper element around them. An array {"A","B"} therefore
        ' gives two sibling sobjectType elements inside the describeTheme wrapper.
        Me.sobjectType = sobjectType
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeThemeResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Partial Public Class describeThemeResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("themeItems", IsNullable:=false)>  _
    Public result() As DescribeThemeItem
    
    '''<summary>
    '''Initializes a new instance of the <see cref="describeThemeResponse" /> class.
    '''</summary>
    Public Sub New()
        ' Leaves LimitInfoHeader and result as Nothing, and a reply that lacks either part keeps
        ' Nothing there, so code reading result has to handle Nothing as well as an empty array.
        MyBase.New
    End Sub
    
    '''<summary>
    '''Initializes a new instance of the <see cref="describeThemeResponse" /> class.
    '''</summary>
    Public Sub New( _
                ByVal LimitInfoHeader() As LimitInfo,  _
                ByVal result() As DescribeThemeItem)
        MyBase.New
        ' The header array is stored by reference. Each entry is read from or written to a
        ' limitInfo item element, as XmlArrayItemAttribute names it.
        Me.LimitInfoHeader = LimitInfoHeader
        ' Each DescribeThemeItem is a themeItems element under the result body member. Passing
        ' Nothing here means the response carries no theme items.
        Me.result = result
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeLayoutResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Read from repeated layouts elements at Order 0. There is no wrapper element, because the
    ''' array uses XmlElementAttribute rather than XmlArrayAttribute.
    ''' </summary>
    Private layoutsField() As DescribeLayout
    
    ''' <summary>
    ''' Also flattened; every recordTypeMappings element follows all layouts elements because it has
    ''' Order 1.
    ''' </summary>
    Private recordTypeMappingsField() As RecordTypeMapping
    
    ''' <summary>
    ''' A value-type field, so it stays False when the element is absent during deserialization. A
    ''' False here cannot be told apart from a missing value.
    ''' </summary>
    Private recordTypeSelectorRequiredField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("layouts", Order:=0)>  _
    Public Property layouts() As DescribeLayout()
        Get
            Return Me.layoutsField
        End Get
        Set
            ' Stores the array reference as given. Replacing the array raises the event, but
            ' changing an element inside the existing array raises nothing, because only this
            ' setter calls RaisePropertyChanged.
            Me.layoutsField = value
            ' The string passed must match the property name exactly for bindings on layouts to
            ' refresh. The string is never checked, so a typo would go unnoticed.
            Me.RaisePropertyChanged("layouts")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("recordTypeMappings", Order:=1)>  _
    Public Property recordTypeMappings() As RecordTypeMapping()
        Get
            Return Me.recordTypeMappingsField
        End Get
        Set
            Me.recordTypeMappingsField = value
            Me.RaisePropertyChanged("recordTypeMappings")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property recordTypeSelectorRequired() As Boolean
        Get
            Return Me.recordTypeSelectorRequiredField
        End Get
        Set
            ' No comparison is made with the old value, so the event fires on every assignment,
            ' even one that stores the same Boolean again.
            Me.recordTypeSelectorRequiredField = value
            Me.RaisePropertyChanged("recordTypeSelectorRequired")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the hidden PropertyChangedEvent field that VB declares for the event into a
        ' local. If a handler is removed on another thread between the check and the call, the
        ' local still holds the old delegate, so the call does not hit Nothing.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and nothing is raised; invoking Nothing
        ' would throw NullReferenceException.
        If (Not (handler) Is Nothing) Then
            ' Passes Me as the sender and runs each subscribed handler in turn. An exception
            ' thrown by a handler propagates out of the property setter that made the change.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeLayout
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as one buttonLayoutSection wrapper element (XmlArrayAttribute, Order 0) that
    ''' holds one detailButtons element per DescribeLayoutButton. This differs from
    ''' detailLayoutSections, which has no wrapper.
    ''' </summary>
    Private buttonLayoutSectionField() As DescribeLayoutButton
    
    ''' <summary>
    ''' detailLayoutSections and editLayoutSections use the same DescribeLayoutSection type, but
    ''' they are read from different element names at Order 1 and 2.
    ''' </summary>
    Private detailLayoutSectionsField() As DescribeLayoutSection
    
    Private editLayoutSectionsField() As DescribeLayoutSection
    
    ''' <summary>
    ''' A single section rather than an array, so at most one highlightsPanelLayoutSection element
    ''' is read. The field stays Nothing when that element is absent.
    ''' </summary>
    Private highlightsPanelLayoutSectionField As DescribeLayoutSection
    
    ''' <summary>
    ''' id is marked IsNullable, so a Nothing id is written as an element with xsi:nil="true"
    ''' instead of being left out.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' A wrapper element quickActionList at Order 5 that contains quickActionListItems elements.
    ''' </summary>
    Private quickActionListField() As DescribeQuickActionListItemResult
    
    ''' <summary>
    ''' A wrapper element relatedContent at Order 6 that contains relatedContentItems elements, each
    ''' of which holds one DescribeLayoutItem.
    ''' </summary>
    Private relatedContentField() As DescribeRelatedContentItem
    
    ''' <summary>
    ''' Flattened relatedLists elements, last in this class's sequence at Order 7.
    ''' </summary>
    Private relatedListsField() As RelatedList
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("detailButtons", IsNullable:=false)>  _
    Public Property buttonLayoutSection() As DescribeLayoutButton()
        Get
            Return Me.buttonLayoutSectionField
        End Get
        Set
            Me.buttonLayoutSectionField = value
            Me.RaisePropertyChanged("buttonLayoutSection")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("detailLayoutSections", Order:=1)>  _
    Public Property detailLayoutSections() As DescribeLayoutSection()
        Get
            Return Me.detailLayoutSectionsField
        End Get
        Set
            Me.detailLayoutSectionsField = value
            Me.RaisePropertyChanged("detailLayoutSections")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("editLayoutSections", Order:=2)>  _
    Public Property editLayoutSections() As DescribeLayoutSection()
        Get
            Return Me.editLayoutSectionsField
        End Get
        Set
            Me.editLayoutSectionsField = value
            Me.RaisePropertyChanged("editLayoutSections")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property highlightsPanelLayoutSection() As DescribeLayoutSection
        Get
            Return Me.highlightsPanelLayoutSectionField
        End Get
        Set
            Me.highlightsPanelLayoutSectionField = value
            ' Assigning a different section object raises the event here. Changes made through
            ' that section's own setters raise only the section's PropertyChanged, not this
            ' layout's.
            Me.RaisePropertyChanged("highlightsPanelLayoutSection")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("quickActionListItems", IsNullable:=false)>  _
    Public Property quickActionList() As DescribeQuickActionListItemResult()
        Get
            Return Me.quickActionListField
        End Get
        Set
            Me.quickActionListField = value
            Me.RaisePropertyChanged("quickActionList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("relatedContentItems", IsNullable:=false)>  _
    Public Property relatedContent() As DescribeRelatedContentItem()
        Get
            Return Me.relatedContentField
        End Get
        Set
            Me.relatedContentField = value
            Me.RaisePropertyChanged("relatedContent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("relatedLists", Order:=7)>  _
    Public Property relatedLists() As RelatedList()
        Get
            Return Me.relatedListsField
        End Get
        Set
            Me.relatedListsField = value
            Me.RaisePropertyChanged("relatedLists")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each class declares its own event and raise helper, so a subscriber on a DescribeLayout
        ' hears only the names of its eight properties and nothing from the nested objects.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeLayoutButton
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A value-type flag that falls back to False when the custom element is missing.
    ''' </summary>
    Private customField As Boolean
    
    ''' <summary>
    ''' Flattened icons elements at Order 1, after custom.
    ''' </summary>
    Private iconsField() As DescribeIcon
    
    ''' <summary>
    ''' label and name are both IsNullable, so Nothing is written and read back as an xsi:nil
    ''' element.
    ''' </summary>
    Private labelField As String
    
    Private nameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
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
    <System.Xml.Serialization.XmlElementAttribute("icons", Order:=1)>  _
    Public Property icons() As DescribeIcon()
        Get
            Return Me.iconsField
        End Get
        Set
            Me.iconsField = value
            Me.RaisePropertyChanged("icons")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Protected rather than Private, so a derived class can raise this event with its own
        ' property names.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeLayoutSection
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' columns and rows are plain integers that arrive alongside layoutRows. Nothing here keeps
    ''' rows equal to layoutRows.Length, so a loop bounded by rows can run past the array when the
    ''' two differ.
    ''' </summary>
    Private columnsField As Integer
    
    ''' <summary>
    ''' heading has no IsNullable, so a Nothing heading is left out of the XML entirely rather than
    ''' written as nil.
    ''' </summary>
    Private headingField As String
    
    Private layoutRowsField() As DescribeLayoutRow
    
    ''' <summary>
    ''' A zero after deserialization can mean either zero rows or a missing rows element.
    ''' </summary>
    Private rowsField As Integer
    
    ''' <summary>
    ''' useCollapsibleSection and useHeading are independent flags. A section can hold a heading
    ''' string while useHeading is False.
    ''' </summary>
    Private useCollapsibleSectionField As Boolean
    
    Private useHeadingField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property columns() As Integer
        Get
            Return Me.columnsField
        End Get
        Set
            Me.columnsField = value
            Me.RaisePropertyChanged("columns")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property heading() As String
        Get
            Return Me.headingField
        End Get
        Set
            Me.headingField = value
            Me.RaisePropertyChanged("heading")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("layoutRows", Order:=2)>  _
    Public Property layoutRows() As DescribeLayoutRow()
        Get
            Return Me.layoutRowsField
        End Get
        Set
            ' Replacing layoutRows does not update rows. Each setter writes only its own field.
            Me.layoutRowsField = value
            Me.RaisePropertyChanged("layoutRows")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property rows() As Integer
        Get
            Return Me.rowsField
        End Get
        Set
            Me.rowsField = value
            Me.RaisePropertyChanged("rows")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property useCollapsibleSection() As Boolean
        Get
            Return Me.useCollapsibleSectionField
        End Get
        Set
            Me.useCollapsibleSectionField = value
            Me.RaisePropertyChanged("useCollapsibleSection")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property useHeading() As Boolean
        Get
            Return Me.useHeadingField
        End Get
        Set
            Me.useHeadingField = value
            Me.RaisePropertyChanged("useHeading")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeLayoutRow
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Flattened layoutItems elements at Order 0, with no wrapper.
    ''' </summary>
    Private layoutItemsField() As DescribeLayoutItem
    
    ''' <summary>
    ''' Stored separately from layoutItems and never derived from it. With three layoutItems and
    ''' numItems 2, both values stay exactly as received.
    ''' </summary>
    Private numItemsField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("layoutItems", Order:=0)>  _
    Public Property layoutItems() As DescribeLayoutItem()
        Get
            Return Me.layoutItemsField
        End Get
        Set
            Me.layoutItemsField = value
            Me.RaisePropertyChanged("layoutItems")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property numItems() As Integer
        Get
            Return Me.numItemsField
        End Get
        Set
            ' Setting numItems does not resize layoutItems, and replacing layoutItems does not
            ' change numItems.
            Me.numItemsField = value
            Me.RaisePropertyChanged("numItems")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeLayoutItem
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' editable, placeholder and required are value-type flags that read as False when their
    ''' elements are missing.
    ''' </summary>
    Private editableField As Boolean
    
    Private labelField As String
    
    ''' <summary>
    ''' Flattened layoutComponents elements. DescribeLayoutComponent lists ReportChartComponent
    ''' through XmlIncludeAttribute, so an entry tagged with that xsi:type is read back as a
    ''' ReportChartComponent within this array.
    ''' </summary>
    Private layoutComponentsField() As DescribeLayoutComponent
    
    Private placeholderField As Boolean
    
    Private requiredField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property editable() As Boolean
        Get
            Return Me.editableField
        End Get
        Set
            Me.editableField = value
            Me.RaisePropertyChanged("editable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute("layoutComponents", Order:=2)>  _
    Public Property layoutComponents() As DescribeLayoutComponent()
        Get
            Return Me.layoutComponentsField
        End Get
        Set
            Me.layoutComponentsField = value
            Me.RaisePropertyChanged("layoutComponents")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property placeholder() As Boolean
        Get
            Return Me.placeholderField
        End Get
        Set
            Me.placeholderField = value
            Me.RaisePropertyChanged("placeholder")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property required() As Boolean
        Get
            Return Me.requiredField
        End Get
        Set
            Me.requiredField = value
            Me.RaisePropertyChanged("required")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReportChartComponent))>  _
Partial Public Class DescribeLayoutComponent
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' displayLines and tabOrder are Integers that read as 0 when their elements are absent.
    ''' </summary>
    Private displayLinesField As Integer
    
    Private tabOrderField As Integer
    
    ''' <summary>
    ''' Holds the layoutComponentType value as received. No code here checks that it agrees with
    ''' whether the instance is actually a ReportChartComponent.
    ''' </summary>
    Private typeField As layoutComponentType
    
    ''' <summary>
    ''' value has no IsNullable, so a Nothing value is omitted from the output.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property displayLines() As Integer
        Get
            Return Me.displayLinesField
        End Get
        Set
            Me.displayLinesField = value
            Me.RaisePropertyChanged("displayLines")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property tabOrder() As Integer
        Get
            Return Me.tabOrderField
        End Get
        Set
            Me.tabOrderField = value
            Me.RaisePropertyChanged("tabOrder")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property type() As layoutComponentType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("type")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Inside this setter the name value refers to the setter's implicit parameter, not to
            ' the property of the same name, so the field receives the incoming value rather than
            ' its own current value.
            Me.valueField = value
            Me.RaisePropertyChanged("value")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' ReportChartComponent's setters reach the event through this method, because VB does not
        ' let a derived class raise a base class event directly.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class ReportChartComponent
    Inherits DescribeLayoutComponent
    
    ''' <summary>
    ''' Adds six report-chart settings to the inherited component members. XmlSerializer writes the
    ''' base class members first, so these Order values 0 to 5 rank only this subclass's own
    ''' elements after displayLines, tabOrder, type and value.
    ''' </summary>
    Private cacheDataField As Boolean
    
    ''' <summary>
    ''' A plain string without IsNullable, so Nothing is omitted rather than written as nil.
    ''' </summary>
    Private contextFilterableFieldField As String
    
    Private hideOnErrorField As Boolean
    
    Private includeContextField As Boolean
    
    Private showTitleField As Boolean
    
    ''' <summary>
    ''' A ReportChartSize enum value. Being a value type, it holds the enum's zero value when the
    ''' size element is missing.
    ''' </summary>
    Private sizeField As ReportChartSize
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property cacheData() As Boolean
        Get
            Return Me.cacheDataField
        End Get
        Set
            Me.cacheDataField = value
            ' Calls the inherited RaisePropertyChanged, so listeners on the base PropertyChanged
            ' event receive cacheData and the other subclass names alongside the base property
            ' names.
            Me.RaisePropertyChanged("cacheData")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property contextFilterableField() As String
        Get
            Return Me.contextFilterableFieldField
        End Get
        Set
            Me.contextFilterableFieldField = value
            Me.RaisePropertyChanged("contextFilterableField")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property hideOnError() As Boolean
        Get
            Return Me.hideOnErrorField
        End Get
        Set
            Me.hideOnErrorField = value
            Me.RaisePropertyChanged("hideOnError")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property includeContext() As Boolean
        Get
            Return Me.includeContextField
        End Get
        Set
            Me.includeContextField = value
            Me.RaisePropertyChanged("includeContext")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property showTitle() As Boolean
        Get
            Return Me.showTitleField
        End Get
        Set
            Me.showTitleField = value
            Me.RaisePropertyChanged("showTitle")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property size() As ReportChartSize
        Get
            Return Me.sizeField
        End Get
        Set
            Me.sizeField = value
            Me.RaisePropertyChanged("size")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeRelatedContentItem
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A single nested DescribeLayoutItem, the same type used inside layout rows. Under
    ''' DescribeLayout it is reached through relatedContent, then relatedContentItems, then
    ''' describeLayoutItem.
    ''' </summary>
    Private describeLayoutItemField As DescribeLayoutItem
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property describeLayoutItem() As DescribeLayoutItem
        Get
            Return Me.describeLayoutItemField
        End Get
        Set
            Me.describeLayoutItemField = value
            ' Replacing the item raises this event. Changes made through the item's own setters
            ' are reported only on that item.
            Me.RaisePropertyChanged("describeLayoutItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class RelatedList
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared Nullable so that an absent or nil element reads as Nothing instead of the enum's
    ''' zero value. With IsNullable true, Nothing is written as an xsi:nil element, and HasValue
    ''' shows whether a level was sent.
    ''' </summary>
    Private accessLevelRequiredForCreateField As System.Nullable(Of ShareAccessLevel)
    
    ''' <summary>
    ''' This columns is an array of RelatedListColumn, while DescribeLayoutSection.columns is an
    ''' Integer. The shared name refers to different things in the two classes.
    ''' </summary>
    Private columnsField() As RelatedListColumn
    
    Private customField As Boolean
    
    ''' <summary>
    ''' field and sobject are IsNullable, so Nothing round-trips as xsi:nil. label has no
    ''' IsNullable, so a Nothing label is dropped from the output.
    ''' </summary>
    Private fieldField As String
    
    Private labelField As String
    
    ''' <summary>
    ''' An Integer that reads as 0 when missing, so 0 cannot be told apart from an absent limitRows.
    ''' </summary>
    Private limitRowsField As Integer
    
    Private nameField As String
    
    Private sobjectField As String
    
    ''' <summary>
    ''' Flattened sort elements, last at Order 8. The array keeps entries in the order the elements
    ''' appear in the XML.
    ''' </summary>
    Private sortField() As RelatedListSort
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property accessLevelRequiredForCreate() As System.Nullable(Of ShareAccessLevel)
        Get
            Return Me.accessLevelRequiredForCreateField
        End Get
        Set
            Me.accessLevelRequiredForCreateField = value
            ' Raises the event even when the same Nullable value is assigned again, because no
            ' comparison is made.
            Me.RaisePropertyChanged("accessLevelRequiredForCreate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("columns", Order:=1)>  _
    Public Property columns() As RelatedListColumn()
        Get
            Return Me.columnsField
        End Get
        Set
            Me.columnsField = value
            Me.RaisePropertyChanged("columns")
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("field")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property limitRows() As Integer
        Get
            Return Me.limitRowsField
        End Get
        Set
            Me.limitRowsField = value
            Me.RaisePropertyChanged("limitRows")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    <System.Xml.Serialization.XmlElementAttribute("sort", Order:=8)>  _
    Public Property sort() As RelatedListSort()
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
            Me.RaisePropertyChanged("sort")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on whatever thread called the setter. A setter called from a
        ' worker thread therefore runs every handler on that worker thread.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
