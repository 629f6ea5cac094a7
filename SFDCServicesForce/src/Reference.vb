' Holds describe metadata for a SOAP service and the WCF message contracts for the describe calls.
' The data classes map each property to an XML element through XmlSerializer attributes in the
' service namespace, and every setter raises PropertyChanged so bound controls and listeners see
' each assignment. A Field carries its picklist choices as PicklistEntry items, and
' DescribeGlobalResult carries one entry per object. On the request side, the session, package
' version and locale values travel as SOAP headers and the object type name or names go in a
' wrapped body. The caller fills a request before the call, and WCF fills the matching response's
' limit-info header and result body from the reply.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel


''' <summary>
''' Mirrors one field description; each property becomes a child element placed by its Order value,
''' from 0 for autoNumber up to 45 for writeRequiresMasterRead. Once any member uses Order,
''' XmlSerializer requires Order on every serialized member and throws an InvalidOperationException
''' otherwise, so a new property here needs its own number. The Order sequence also fixes the order
''' in which elements are written. DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class Field
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Boolean and Integer backing fields start at False and 0; without a paired Specified flag
    ''' they are written to XML even when never set.
    ''' </summary>
    Private autoNumberField As Boolean
    
    Private byteLengthField As Integer
    
    Private calculatedField As Boolean
    
    Private calculatedFormulaField As String
    
    Private cascadeDeleteField As Boolean
    
    ''' <summary>
    ''' Pairs with cascadeDeleteField through the XSpecified naming rule that XmlSerializer follows;
    ''' it starts False, so cascadeDelete stays out of outgoing XML until this is set.
    ''' </summary>
    Private cascadeDeleteFieldSpecified As Boolean
    
    Private caseSensitiveField As Boolean
    
    Private controllerNameField As String
    
    Private createableField As Boolean
    
    Private customField As Boolean
    
    Private defaultValueFormulaField As String
    
    Private defaultedOnCreateField As Boolean
    
    Private dependentPicklistField As Boolean
    
    Private dependentPicklistFieldSpecified As Boolean
    
    Private deprecatedAndHiddenField As Boolean
    
    Private digitsField As Integer
    
    Private displayLocationInDecimalField As Boolean
    
    Private displayLocationInDecimalFieldSpecified As Boolean
    
    Private externalIdField As Boolean
    
    Private externalIdFieldSpecified As Boolean
    
    Private extraTypeInfoField As String
    
    Private filterableField As Boolean
    
    Private groupableField As Boolean
    
    Private htmlFormattedField As Boolean
    
    Private htmlFormattedFieldSpecified As Boolean
    
    Private idLookupField As Boolean
    
    Private inlineHelpTextField As String
    
    Private labelField As String
    
    Private lengthField As Integer
    
    Private maskField As String
    
    Private maskTypeField As String
    
    ''' <summary>
    ''' Backs the String property name; the suffix keeps it apart from nameFieldField, which backs
    ''' the Boolean property nameField, so edits must touch the right one.
    ''' </summary>
    Private nameField1 As String
    
    Private nameFieldField As Boolean
    
    Private namePointingField As Boolean
    
    Private namePointingFieldSpecified As Boolean
    
    Private nillableField As Boolean
    
    Private permissionableField As Boolean
    
    ''' <summary>
    ''' Nothing until a caller assigns it or deserialization fills it.
    ''' </summary>
    Private picklistValuesField() As PicklistEntry
    
    Private precisionField As Integer
    
    Private queryByDistanceField As Boolean
    
    Private referenceToField() As String
    
    Private relationshipNameField As String
    
    Private relationshipOrderField As Integer
    
    Private relationshipOrderFieldSpecified As Boolean
    
    Private restrictedDeleteField As Boolean
    
    Private restrictedDeleteFieldSpecified As Boolean
    
    Private restrictedPicklistField As Boolean
    
    Private scaleField As Integer
    
    ''' <summary>
    ''' Enum-typed and without a Specified flag, so it is always serialized, even when never
    ''' assigned; the same holds for typeField.
    ''' </summary>
    Private soapTypeField As soapType
    
    Private sortableField As Boolean
    
    Private sortableFieldSpecified As Boolean
    
    Private typeField As fieldType
    
    Private uniqueField As Boolean
    
    Private updateableField As Boolean
    
    Private writeRequiresMasterReadField As Boolean
    
    Private writeRequiresMasterReadFieldSpecified As Boolean
    
    ''' <summary>
    ''' Every property has this shape: the getter returns the backing field and the setter stores
    ''' the value, then raises PropertyChanged with the property's name. There is no check that the
    ''' value changed, so assigning the same value again still notifies listeners.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property autoNumber() As Boolean
        Get
            Return Me.autoNumberField
        End Get
        Set
            Me.autoNumberField = value
            ' The string must match the property name exactly, because bindings look properties up
            ' by it; renaming the property without this string leaves those listeners watching a
            ' name that never fires.
            Me.RaisePropertyChanged("autoNumber")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property byteLength() As Integer
        Get
            Return Me.byteLengthField
        End Get
        Set
            Me.byteLengthField = value
            Me.RaisePropertyChanged("byteLength")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property calculated() As Boolean
        Get
            Return Me.calculatedField
        End Get
        Set
            Me.calculatedField = value
            Me.RaisePropertyChanged("calculated")
        End Set
    End Property
    
    ''' <summary>
    ''' A String without IsNullable is left out of the XML when Nothing, and a missing element reads
    ''' back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property calculatedFormula() As String
        Get
            Return Me.calculatedFormulaField
        End Get
        Set
            Me.calculatedFormulaField = value
            Me.RaisePropertyChanged("calculatedFormula")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property cascadeDelete() As Boolean
        Get
            Return Me.cascadeDeleteField
        End Get
        Set
            Me.cascadeDeleteField = value
            Me.RaisePropertyChanged("cascadeDelete")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming its own element; XmlSerializer reads it to decide
    ''' whether to write cascadeDelete and sets it True when it reads that element. Setting
    ''' cascadeDelete to True alone writes nothing for it; also setting this flag to True writes the
    ''' element with the value true.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cascadeDeleteSpecified() As Boolean
        Get
            Return Me.cascadeDeleteFieldSpecified
        End Get
        Set
            Me.cascadeDeleteFieldSpecified = value
            Me.RaisePropertyChanged("cascadeDeleteSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property caseSensitive() As Boolean
        Get
            Return Me.caseSensitiveField
        End Get
        Set
            Me.caseSensitiveField = value
            Me.RaisePropertyChanged("caseSensitive")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property controllerName() As String
        Get
            Return Me.controllerNameField
        End Get
        Set
            Me.controllerNameField = value
            Me.RaisePropertyChanged("controllerName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property createable() As Boolean
        Get
            Return Me.createableField
        End Get
        Set
            Me.createableField = value
            Me.RaisePropertyChanged("createable")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property custom() As Boolean
        Get
            Return Me.customField
        End Get
        Set
            Me.customField = value
            Me.RaisePropertyChanged("custom")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property defaultValueFormula() As String
        Get
            Return Me.defaultValueFormulaField
        End Get
        Set
            Me.defaultValueFormulaField = value
            Me.RaisePropertyChanged("defaultValueFormula")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property defaultedOnCreate() As Boolean
        Get
            Return Me.defaultedOnCreateField
        End Get
        Set
            Me.defaultedOnCreateField = value
            Me.RaisePropertyChanged("defaultedOnCreate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property dependentPicklist() As Boolean
        Get
            Return Me.dependentPicklistField
        End Get
        Set
            Me.dependentPicklistField = value
            Me.RaisePropertyChanged("dependentPicklist")
        End Set
    End Property
    
    ''' <summary>
    ''' After deserializing, False here means the element was absent, so a False in
    ''' dependentPicklist is only the default and not a value the XML carried.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dependentPicklistSpecified() As Boolean
        Get
            Return Me.dependentPicklistFieldSpecified
        End Get
        Set
            Me.dependentPicklistFieldSpecified = value
            Me.RaisePropertyChanged("dependentPicklistSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property deprecatedAndHidden() As Boolean
        Get
            Return Me.deprecatedAndHiddenField
        End Get
        Set
            Me.deprecatedAndHiddenField = value
            Me.RaisePropertyChanged("deprecatedAndHidden")
        End Set
    End Property
    
    ''' <summary>
    ''' Integers such as digits, length, precision and scale have no Specified flag, so a reply that
    ''' omits one reads back as 0, and an outgoing object always writes it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property digits() As Integer
        Get
            Return Me.digitsField
        End Get
        Set
            Me.digitsField = value
            Me.RaisePropertyChanged("digits")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property displayLocationInDecimal() As Boolean
        Get
            Return Me.displayLocationInDecimalField
        End Get
        Set
            Me.displayLocationInDecimalField = value
            Me.RaisePropertyChanged("displayLocationInDecimal")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property displayLocationInDecimalSpecified() As Boolean
        Get
            Return Me.displayLocationInDecimalFieldSpecified
        End Get
        Set
            Me.displayLocationInDecimalFieldSpecified = value
            Me.RaisePropertyChanged("displayLocationInDecimalSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property externalId() As Boolean
        Get
            Return Me.externalIdField
        End Get
        Set
            Me.externalIdField = value
            Me.RaisePropertyChanged("externalId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property externalIdSpecified() As Boolean
        Get
            Return Me.externalIdFieldSpecified
        End Get
        Set
            Me.externalIdFieldSpecified = value
            Me.RaisePropertyChanged("externalIdSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property extraTypeInfo() As String
        Get
            Return Me.extraTypeInfoField
        End Get
        Set
            Me.extraTypeInfoField = value
            Me.RaisePropertyChanged("extraTypeInfo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property filterable() As Boolean
        Get
            Return Me.filterableField
        End Get
        Set
            Me.filterableField = value
            Me.RaisePropertyChanged("filterable")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property groupable() As Boolean
        Get
            Return Me.groupableField
        End Get
        Set
            Me.groupableField = value
            Me.RaisePropertyChanged("groupable")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property htmlFormatted() As Boolean
        Get
            Return Me.htmlFormattedField
        End Get
        Set
            Me.htmlFormattedField = value
            Me.RaisePropertyChanged("htmlFormatted")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property htmlFormattedSpecified() As Boolean
        Get
            Return Me.htmlFormattedFieldSpecified
        End Get
        Set
            Me.htmlFormattedFieldSpecified = value
            Me.RaisePropertyChanged("htmlFormattedSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property idLookup() As Boolean
        Get
            Return Me.idLookupField
        End Get
        Set
            Me.idLookupField = value
            Me.RaisePropertyChanged("idLookup")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property inlineHelpText() As String
        Get
            Return Me.inlineHelpTextField
        End Get
        Set
            Me.inlineHelpTextField = value
            Me.RaisePropertyChanged("inlineHelpText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
    Public Property length() As Integer
        Get
            Return Me.lengthField
        End Get
        Set
            Me.lengthField = value
            Me.RaisePropertyChanged("length")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
    Public Property mask() As String
        Get
            Return Me.maskField
        End Get
        Set
            Me.maskField = value
            Me.RaisePropertyChanged("mask")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
    Public Property maskType() As String
        Get
            Return Me.maskTypeField
        End Get
        Set
            Me.maskTypeField = value
            Me.RaisePropertyChanged("maskType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
    Public Property name() As String
        Get
            Return Me.nameField1
        End Get
        Set
            Me.nameField1 = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
    Public Property nameField() As Boolean
        Get
            Return Me.nameFieldField
        End Get
        Set
            Me.nameFieldField = value
            Me.RaisePropertyChanged("nameField")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
    Public Property namePointing() As Boolean
        Get
            Return Me.namePointingField
        End Get
        Set
            Me.namePointingField = value
            Me.RaisePropertyChanged("namePointing")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property namePointingSpecified() As Boolean
        Get
            Return Me.namePointingFieldSpecified
        End Get
        Set
            Me.namePointingFieldSpecified = value
            Me.RaisePropertyChanged("namePointingSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
    Public Property nillable() As Boolean
        Get
            Return Me.nillableField
        End Get
        Set
            Me.nillableField = value
            Me.RaisePropertyChanged("nillable")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
    Public Property permissionable() As Boolean
        Get
            Return Me.permissionableField
        End Get
        Set
            Me.permissionableField = value
            Me.RaisePropertyChanged("permissionable")
        End Set
    End Property
    
    ''' <summary>
    ''' With XmlElement on an array, each item is written as a sibling picklistValues element with
    ''' no wrapping element. IsNullable lets an item that is Nothing be written as an element marked
    ''' nil instead of being dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("picklistValues", IsNullable:=true, Order:=31)>  _
    Public Property picklistValues() As PicklistEntry()
        Get
            Return Me.picklistValuesField
        End Get
        Set
            Me.picklistValuesField = value
            Me.RaisePropertyChanged("picklistValues")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
    Public Property precision() As Integer
        Get
            Return Me.precisionField
        End Get
        Set
            Me.precisionField = value
            Me.RaisePropertyChanged("precision")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
    Public Property queryByDistance() As Boolean
        Get
            Return Me.queryByDistanceField
        End Get
        Set
            Me.queryByDistanceField = value
            Me.RaisePropertyChanged("queryByDistance")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same flat layout as picklistValues: the array {"A", "B"} becomes two consecutive
    ''' referenceTo elements, and items that are Nothing are written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("referenceTo", IsNullable:=true, Order:=34)>  _
    Public Property referenceTo() As String()
        Get
            Return Me.referenceToField
        End Get
        Set
            Me.referenceToField = value
            Me.RaisePropertyChanged("referenceTo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
    Public Property relationshipName() As String
        Get
            Return Me.relationshipNameField
        End Get
        Set
            Me.relationshipNameField = value
            Me.RaisePropertyChanged("relationshipName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
    Public Property relationshipOrder() As Integer
        Get
            Return Me.relationshipOrderField
        End Get
        Set
            Me.relationshipOrderField = value
            Me.RaisePropertyChanged("relationshipOrder")
        End Set
    End Property
    
    ''' <summary>
    ''' For an Integer the flag carries the meaning: relationshipOrder 0 with this flag False means
    ''' no element was present, while 0 with it True means the XML carried 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property relationshipOrderSpecified() As Boolean
        Get
            Return Me.relationshipOrderFieldSpecified
        End Get
        Set
            Me.relationshipOrderFieldSpecified = value
            Me.RaisePropertyChanged("relationshipOrderSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
    Public Property restrictedDelete() As Boolean
        Get
            Return Me.restrictedDeleteField
        End Get
        Set
            Me.restrictedDeleteField = value
            Me.RaisePropertyChanged("restrictedDelete")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property restrictedDeleteSpecified() As Boolean
        Get
            Return Me.restrictedDeleteFieldSpecified
        End Get
        Set
            Me.restrictedDeleteFieldSpecified = value
            Me.RaisePropertyChanged("restrictedDeleteSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
    Public Property restrictedPicklist() As Boolean
        Get
            Return Me.restrictedPicklistField
        End Get
        Set
            Me.restrictedPicklistField = value
            Me.RaisePropertyChanged("restrictedPicklist")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
    Public Property scale() As Integer
        Get
            Return Me.scaleField
        End Get
        Set
            Me.scaleField = value
            Me.RaisePropertyChanged("scale")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
    Public Property soapType() As soapType
        Get
            Return Me.soapTypeField
        End Get
        Set
            Me.soapTypeField = value
            Me.RaisePropertyChanged("soapType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
    Public Property sortable() As Boolean
        Get
            Return Me.sortableField
        End Get
        Set
            Me.sortableField = value
            Me.RaisePropertyChanged("sortable")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sortableSpecified() As Boolean
        Get
            Return Me.sortableFieldSpecified
        End Get
        Set
            Me.sortableFieldSpecified = value
            Me.RaisePropertyChanged("sortableSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape the keyword Type; the XML element name and the notification string are
    ''' both plain type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
    Public Property [type]() As fieldType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("type")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
    Public Property unique() As Boolean
        Get
            Return Me.uniqueField
        End Get
        Set
            Me.uniqueField = value
            Me.RaisePropertyChanged("unique")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
    Public Property updateable() As Boolean
        Get
            Return Me.updateableField
        End Get
        Set
            Me.updateableField = value
            Me.RaisePropertyChanged("updateable")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
    Public Property writeRequiresMasterRead() As Boolean
        Get
            Return Me.writeRequiresMasterReadField
        End Get
        Set
            Me.writeRequiresMasterReadField = value
            Me.RaisePropertyChanged("writeRequiresMasterRead")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property writeRequiresMasterReadSpecified() As Boolean
        Get
            Return Me.writeRequiresMasterReadFieldSpecified
        End Get
        Set
            Me.writeRequiresMasterReadFieldSpecified = value
            Me.RaisePropertyChanged("writeRequiresMasterReadSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer creates a fresh object and fills it through these setters, so handlers
    ''' attached afterwards see only later assignments; when no handler is attached, RaiseEvent does
    ''' nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so derived classes can notify for their own properties; each call builds a new
    ''' PropertyChangedEventArgs with Me as the sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One picklist choice, with its elements written in the order active, defaultValue, label,
''' validFor, value; the same notify-on-set pattern as Field applies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class PicklistEntry
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private activeField As Boolean
    
    Private defaultValueField As Boolean
    
    Private labelField As String
    
    ''' <summary>
    ''' Holds the raw bytes as read from the XML; nothing in this class interprets them.
    ''' </summary>
    Private validForField() As Byte
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property active() As Boolean
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property defaultValue() As Boolean
        Get
            Return Me.defaultValueField
        End Get
        Set
            Me.defaultValueField = value
            Me.RaisePropertyChanged("defaultValue")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike value, label is nullable: Nothing is written as an element marked nil rather than
    ''' left out, so a reader can tell an explicit null from a missing element.
    ''' </summary>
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
    
    ''' <summary>
    ''' DataType base64Binary makes XmlSerializer write the byte array as one base64 text element
    ''' and decode that text back to bytes on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=3)>  _
    Public Property validFor() As Byte()
        Get
            Return Me.validForField
        End Get
        Set
            Me.validForField = value
            Me.RaisePropertyChanged("validFor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Inside this Set, value names the setter's implicit parameter rather than the
            ' property, so the incoming string is stored, not the current one.
            Me.valueField = value
            Me.RaisePropertyChanged("value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One record type entry: whether it is available, whether it is the default mapping, its name and
''' its id, written in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class RecordTypeInfo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private availableField As Boolean
    
    Private defaultRecordTypeMappingField As Boolean
    
    ''' <summary>
    ''' Here nameField backs name directly; this class has no Boolean nameField property, unlike
    ''' Field.
    ''' </summary>
    Private nameField As String
    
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
    ''' Nullable like PicklistEntry.label, so Nothing is sent as a nil element and a nil element
    ''' reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
''' WCF contract for describing one object type. Because IsWrapped is true, the body members sit
''' inside a describeSObject element in the service namespace, while members marked MessageHeader
''' travel as separate SOAP headers. EditorBrowsable Advanced can hide the type from IntelliSense
''' lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeSObject", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeSObjectRequest
    
    ''' <summary>
    ''' Sent as a SOAP header; nothing in this class gives it a value, so the caller sets it before
    ''' the call.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' An array header whose items are written as packageVersions child elements; because
    ''' IsNullable is False, items that are Nothing are not written as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public LocaleOptions As LocaleOptions
    
    ''' <summary>
    ''' The only body member, so Order 0 puts it first inside the describeSObject wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public sObjectType As String
    
    ''' <summary>
    ''' WCF needs this parameterless constructor to create the message object and fill its members
    ''' itself.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns each argument straight to its field; an array argument is stored by reference, so
    ''' later changes to the caller's array appear in this message.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal LocaleOptions As LocaleOptions, ByVal sObjectType As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.LocaleOptions = LocaleOptions
        Me.sObjectType = sObjectType
    End Sub
End Class

''' <summary>
''' Response side of the single-object describe: WCF fills LimitInfoHeader from the reply headers
''' and result from inside the describeSObjectResponse body wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeSObjectResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeSObjectResponse
    
    ''' <summary>
    ''' Each limitInfo child element of the header becomes one array item.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' IsNullable lets a nil result element read back as Nothing, so check result before reading
    ''' it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public result As DescribeSObjectResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As DescribeSObjectResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Carries the same three headers as describeSObjectRequest, but the body holds several type names
''' in one call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeSObjects", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeSObjectsRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public LocaleOptions As LocaleOptions
    
    ''' <summary>
    ''' XmlElement on the array writes each name as its own sObjectType element with no wrapping
    ''' element; {"A", "B"} yields two sibling sObjectType elements in that order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("sObjectType")>  _
    Public sObjectType() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal LocaleOptions As LocaleOptions, ByVal sObjectType() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.LocaleOptions = LocaleOptions
        Me.sObjectType = sObjectType
    End Sub
End Class

''' <summary>
''' Response side of the multi-object describe, filled by WCF from the describeSObjectsResponse
''' wrapper and the reply headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeSObjectsResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeSObjectsResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Each result element in the body becomes one array item, and IsNullable lets a nil element
    ''' read back as a Nothing item.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)>  _
    Public result() As DescribeSObjectResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeSObjectResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Holds a global describe: an encoding string, a maximum batch size and one
''' DescribeGlobalSObjectResult per object, with the same notify-on-set pattern as Field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeGlobalResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private encodingField As String
    
    Private maxBatchSizeField As Integer
    
    Private sobjectsField() As DescribeGlobalSObjectResult
    
    ''' <summary>
    ''' Nullable, so Nothing is written as a nil element and a nil element reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property encoding() As String
        Get
            Return Me.encodingField
        End Get
        Set
            Me.encodingField = value
            Me.RaisePropertyChanged("encoding")
        End Set
    End Property
    
    ''' <summary>
    ''' An Integer with no Specified flag, so it is always written and reads back as 0 when the
    ''' element is missing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property maxBatchSize() As Integer
        Get
            Return Me.maxBatchSizeField
        End Get
        Set
            Me.maxBatchSizeField = value
            Me.RaisePropertyChanged("maxBatchSize")
        End Set
    End Property
    
    ''' <summary>
    ''' Each item is written as a flat sobjects element; without IsNullable, items that are Nothing
    ''' are left out when writing instead of becoming nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("sobjects", Order:=2)>  _
    Public Property sobjects() As DescribeGlobalSObjectResult()
        Get
            Return Me.sobjectsField
        End Get
        Set
            Me.sobjectsField = value
            Me.RaisePropertyChanged("sobjects")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
