' Holds the data of quick-action describe replies and of a perform-quick-action request as plain
' classes that XmlSerializer maps to and from elements in the urn:enterprise.soap.sforce.com
' namespace. The classes keep no logic beyond storing values. A DescribeQuickActionResult leads
' down a chain: its layout sections hold rows, the rows hold items, and the items hold layout
' components. Colors and icons hang off the result beside that chain. Each type is marked
' Serializable, and DebuggerStepThrough makes the debugger step over the accessors. Option Strict
' On below rejects implicit narrowing conversions in these classes.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeQuickActionResult
    
    ''' <summary>
    ''' Nullable so that a missing access level can be told apart from a real enum value; with
    ''' IsNullable on the property, Nothing is written as an element marked xsi:nil="true" rather
    ''' than being dropped.
    ''' </summary>
    Private accessLevelRequiredField As System.Nullable(Of ShareAccessLevel)
    
    Private canvasApplicationNameField As String
    
    ''' <summary>
    ''' Array fields start as Nothing, and callers must check for Nothing before looping because no
    ''' accessor here swaps in an empty array.
    ''' </summary>
    Private colorsField() As DescribeColor
    
    Private contextSobjectTypeField As String
    
    ''' <summary>
    ''' Each entry is serialized as its own defaultValues element; the entry type is used only by
    ''' reference here.
    ''' </summary>
    Private defaultValuesField() As DescribeQuickActionDefaultValue
    
    ''' <summary>
    ''' Height and width are Nullable(Of Integer), so Nothing and 0 stay distinct: Nothing becomes a
    ''' nil element, while 0 is written as the number 0.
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
    
    ''' <summary>
    ''' IsNullable:=true on this and similar properties makes the serializer emit an xsi:nil element
    ''' for Nothing instead of leaving the element out, so a reader sees the element either way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property accessLevelRequired() As System.Nullable(Of ShareAccessLevel)
        Get
            Return Me.accessLevelRequiredField
        End Get
        Set
            Me.accessLevelRequiredField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain String properties marked IsNullable behave like the nullable numbers: Nothing is
    ''' written as nil, and an empty string is written as an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property canvasApplicationName() As String
        Get
            Return Me.canvasApplicationNameField
        End Get
        Set
            Me.canvasApplicationNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElementAttribute with a name on an array property writes each item as a repeated colors
    ''' element directly inside the parent, with no wrapping element; reading gathers those repeated
    ''' elements back into the array in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("colors")>  _
    Public Property colors() As DescribeColor()
        Get
            Return Me.colorsField
        End Get
        Set
            Me.colorsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property contextSobjectType() As String
        Get
            Return Me.contextSobjectTypeField
        End Get
        Set
            Me.contextSobjectTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable here applies to the items, so a Nothing entry inside the array is written as a
    ''' nil defaultValues element and keeps its position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("defaultValues", IsNullable:=true)>  _
    Public Property defaultValues() As DescribeQuickActionDefaultValue()
        Get
            Return Me.defaultValuesField
        End Get
        Set
            Me.defaultValuesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer reads an empty nil element back as Nothing; a number is parsed as an Integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property height() As System.Nullable(Of Integer)
        Get
            Return Me.heightField
        End Get
        Set
            Me.heightField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property iconName() As String
        Get
            Return Me.iconNameField
        End Get
        Set
            Me.iconNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property iconUrl() As String
        Get
            Return Me.iconUrlField
        End Get
        Set
            Me.iconUrlField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("icons")>  _
    Public Property icons() As DescribeIcon()
        Get
            Return Me.iconsField
        End Get
        Set
            Me.iconsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Properties without an XmlElementAttribute keep the default mapping, so a Nothing value is
    ''' omitted from the output entirely rather than written as nil.
    ''' </summary>
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Root of the layout chain: sections hold layoutRows, rows hold layoutItems, and items hold
    ''' layoutComponents, each written as repeated unwrapped elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("layout")>  _
    Public Property layout() As DescribeLayoutSection()
        Get
            Return Me.layoutField
        End Get
        Set
            Me.layoutField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property miniIconUrl() As String
        Get
            Return Me.miniIconUrlField
        End Get
        Set
            Me.miniIconUrlField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like label and type, name has no IsNullable setting, so it is left out of the XML when
    ''' Nothing.
    ''' </summary>
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property targetParentField() As String
        Get
            Return Me.targetParentFieldField
        End Get
        Set
            Me.targetParentFieldField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property targetRecordTypeId() As String
        Get
            Return Me.targetRecordTypeIdField
        End Get
        Set
            Me.targetRecordTypeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property targetSobjectType() As String
        Get
            Return Me.targetSobjectTypeField
        End Get
        Set
            Me.targetSobjectTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property is named type, a keyword in other languages but valid as a member name here,
    ''' and it maps to an element of the same name.
    ''' </summary>
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property visualforcePageName() As String
        Get
            Return Me.visualforcePageNameField
        End Get
        Set
            Me.visualforcePageNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Works the same as height: Nothing and 0 serialize differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property width() As System.Nullable(Of Integer)
        Get
            Return Me.widthField
        End Get
        Set
            Me.widthField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeColor
    
    ''' <summary>
    ''' The three string fields of DescribeColor have no attributes, so each is written only when it
    ''' is not Nothing.
    ''' </summary>
    Private colorField As String
    
    Private contextField As String
    
    Private themeField As String
    
    Public Property color() As String
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property
    
    Public Property context() As String
        Get
            Return Me.contextField
        End Get
        Set
            Me.contextField = value
        End Set
    End Property
    
    Public Property theme() As String
        Get
            Return Me.themeField
        End Get
        Set
            Me.themeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeIcon
    
    ''' <summary>
    ''' DescribeIcon mixes plain strings, which are omitted when Nothing, with nullable sizes, which
    ''' are written as nil when Nothing.
    ''' </summary>
    Private contentTypeField As String
    
    ''' <summary>
    ''' Nothing means no size was given; a caller scaling an icon must check HasValue before reading
    ''' Value, or an InvalidOperationException follows.
    ''' </summary>
    Private heightField As System.Nullable(Of Integer)
    
    Private themeField As String
    
    Private urlField As String
    
    Private widthField As System.Nullable(Of Integer)
    
    Public Property contentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property height() As System.Nullable(Of Integer)
        Get
            Return Me.heightField
        End Get
        Set
            Me.heightField = value
        End Set
    End Property
    
    Public Property theme() As String
        Get
            Return Me.themeField
        End Get
        Set
            Me.themeField = value
        End Set
    End Property
    
    Public Property url() As String
        Get
            Return Me.urlField
        End Get
        Set
            Me.urlField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property width() As System.Nullable(Of Integer)
        Get
            Return Me.widthField
        End Get
        Set
            Me.widthField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeLayoutSection
    
    ''' <summary>
    ''' Non-nullable Integer and Boolean fields default to 0 and False and are always written, so a
    ''' reader cannot tell a sent zero from a field that was never set.
    ''' </summary>
    Private columnsField As Integer
    
    Private headingField As String
    
    ''' <summary>
    ''' Nothing sets rows against the length of layoutRows; for example, rows can hold 2 while
    ''' layoutRows holds 3 entries, and neither value is adjusted.
    ''' </summary>
    Private layoutRowsField() As DescribeLayoutRow
    
    Private rowsField As Integer
    
    ''' <summary>
    ''' Both Boolean flags serialize as xsd:boolean text, and an unset flag goes out as false.
    ''' </summary>
    Private useCollapsibleSectionField As Boolean
    
    Private useHeadingField As Boolean
    
    Public Property columns() As Integer
        Get
            Return Me.columnsField
        End Get
        Set
            Me.columnsField = value
        End Set
    End Property
    
    Public Property heading() As String
        Get
            Return Me.headingField
        End Get
        Set
            Me.headingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each row becomes a repeated layoutRows element inside the section element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("layoutRows")>  _
    Public Property layoutRows() As DescribeLayoutRow()
        Get
            Return Me.layoutRowsField
        End Get
        Set
            Me.layoutRowsField = value
        End Set
    End Property
    
    Public Property rows() As Integer
        Get
            Return Me.rowsField
        End Get
        Set
            Me.rowsField = value
        End Set
    End Property
    
    Public Property useCollapsibleSection() As Boolean
        Get
            Return Me.useCollapsibleSectionField
        End Get
        Set
            Me.useCollapsibleSectionField = value
        End Set
    End Property
    
    Public Property useHeading() As Boolean
        Get
            Return Me.useHeadingField
        End Get
        Set
            Me.useHeadingField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeLayoutRow
    
    Private layoutItemsField() As DescribeLayoutItem
    
    ''' <summary>
    ''' numItems is stored as given and is never derived from layoutItems.Length, so code that
    ''' relies on one must not assume the other matches.
    ''' </summary>
    Private numItemsField As Integer
    
    <System.Xml.Serialization.XmlElementAttribute("layoutItems")>  _
    Public Property layoutItems() As DescribeLayoutItem()
        Get
            Return Me.layoutItemsField
        End Get
        Set
            Me.layoutItemsField = value
        End Set
    End Property
    
    Public Property numItems() As Integer
        Get
            Return Me.numItemsField
        End Get
        Set
            Me.numItemsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeLayoutItem
    
    ''' <summary>
    ''' The three flags editable, placeholder and required default to False and are always emitted,
    ''' even when they were never set.
    ''' </summary>
    Private editableField As Boolean
    
    Private labelField As String
    
    Private layoutComponentsField() As DescribeLayoutComponent
    
    Private placeholderField As Boolean
    
    Private requiredField As Boolean
    
    Public Property editable() As Boolean
        Get
            Return Me.editableField
        End Get
        Set
            Me.editableField = value
        End Set
    End Property
    
    ''' <summary>
    ''' In DescribeLayoutItem, only label is marked IsNullable; a Nothing label is written as a nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Components are the leaves of the layout chain; each is written as a layoutComponents
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("layoutComponents")>  _
    Public Property layoutComponents() As DescribeLayoutComponent()
        Get
            Return Me.layoutComponentsField
        End Get
        Set
            Me.layoutComponentsField = value
        End Set
    End Property
    
    Public Property placeholder() As Boolean
        Get
            Return Me.placeholderField
        End Get
        Set
            Me.placeholderField = value
        End Set
    End Property
    
    Public Property required() As Boolean
        Get
            Return Me.requiredField
        End Get
        Set
            Me.requiredField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReportChartComponent))>  _
Partial Public Class DescribeLayoutComponent
    
    ''' <summary>
    ''' displayLines and tabOrder default to 0 and are always written.
    ''' </summary>
    Private displayLinesField As Integer
    
    Private tabOrderField As Integer
    
    ''' <summary>
    ''' Held as the layoutComponentType enum, so the serializer writes and reads its member names;
    ''' text that matches no member makes deserialization throw.
    ''' </summary>
    Private typeField As layoutComponentType
    
    Private valueField As String
    
    Public Property displayLines() As Integer
        Get
            Return Me.displayLinesField
        End Get
        Set
            Me.displayLinesField = value
        End Set
    End Property
    
    Public Property tabOrder() As Integer
        Get
            Return Me.tabOrderField
        End Get
        Set
            Me.tabOrderField = value
        End Set
    End Property
    
    Public Property type() As layoutComponentType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Inside the setter, value refers to the implicit setter parameter, not to this property, so
    ''' the field receives the incoming string.
    ''' </summary>
    Public Property value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class DescribeAvailableQuickActionResult
    
    ''' <summary>
    ''' A lighter entry than DescribeQuickActionResult, holding only label, name and type strings,
    ''' each omitted when Nothing.
    ''' </summary>
    Private labelField As String
    
    Private nameField As String
    
    Private typeField As String
    
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
        End Set
    End Property
    
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class PerformQuickActionRequest
    
    ''' <summary>
    ''' Request object filled by the caller before sending; it is only the input side of the
    ''' quick-action types above.
    ''' </summary>
    Private contextIdField As String
    
    Private quickActionNameField As String
    
    Private recordsField() As sObject
    
    ''' <summary>
    ''' A Nothing contextId is still sent as a nil element because of IsNullable, so the element is
    ''' always present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property contextId() As String
        Get
            Return Me.contextIdField
        End Get
        Set
            Me.contextIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without IsNullable, a Nothing quickActionName is left out of the request entirely.
    ''' </summary>
    Public Property quickActionName() As String
        Get
            Return Me.quickActionNameField
        End Get
        Set
            Me.quickActionNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Records are written as repeated records elements, and a Nothing entry inside the array goes
    ''' out as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("records", IsNullable:=true)>  _
    Public Property records() As sObject()
        Get
            Return Me.recordsField
        End Get
        Set
            Me.recordsField = value
        End Set
    End Property
End Class
