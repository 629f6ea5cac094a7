' Holds the object-description data exchanged with the urn:enterprise.soap.sforce.com SOAP
' service: a Field with its list of PicklistEntry items, a RecordTypeInfo, and the message
' wrappers for the describeSObject and describeSObjects calls. Field, PicklistEntry and
' RecordTypeInfo keep one private backing field per public property, and each setter stores the
' value and then calls RaisePropertyChanged, so a PropertyChanged listener hears of every
' assignment, including those made while XmlSerializer fills an object from a reply. XmlElement
' Order numbers fix the sequence of child elements on the wire. The XmlIgnore'd ...Specified flags
' decide whether their matching optional element is present at all. A request carries session,
' package-version and locale SOAP headers plus one or several type names in its body, and
' describeSObjectResponse carries limit headers plus one result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Partial Public Class Field
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields map one to one onto the properties below and are reached only through
        ''' them, so notifications stay complete; until set or read from XML, Booleans are False,
        ''' Integers 0, and Strings and arrays Nothing.
        ''' </summary>
        Private autoNumberField As Boolean
        
        Private byteLengthField As Integer
        
        Private calculatedField As Boolean
        
        Private calculatedFormulaField As String
        
        Private cascadeDeleteField As Boolean
        
        ''' <summary>
        ''' Presence flag for cascadeDeleteField: XmlSerializer writes the cascadeDelete element
        ''' only while this is True and sets it True when it reads that element, so False here means
        ''' the element is absent rather than that the value is False.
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
        
        ''' <summary>
        ''' Unlike the flagged members, plain Integer values such as this one have no presence flag
        ''' and are always written, so an unset digits still goes out as 0.
        ''' </summary>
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
        ''' Backing store for the String property name; nameFieldField below belongs to the separate
        ''' Boolean property nameField, so the two must not be swapped when editing either accessor.
        ''' </summary>
        Private nameField1 As String
        
        Private nameFieldField As Boolean
        
        Private namePointingField As Boolean
        
        Private namePointingFieldSpecified As Boolean
        
        Private nillableField As Boolean
        
        Private permissionableField As Boolean
        
        ''' <summary>
        ''' Nothing means no picklist entries were received or set; the array is held by reference,
        ''' not copied.
        ''' </summary>
        Private picklistValuesField() As PicklistEntry
        
        Private precisionField As Integer
        
        Private queryByDistanceField As Boolean
        
        ''' <summary>
        ''' Holds the repeated referenceTo values in arrival order; Nothing when the reply had none.
        ''' </summary>
        Private referenceToField() As String
        
        Private relationshipNameField As String
        
        Private relationshipOrderField As Integer
        
        ''' <summary>
        ''' Lets relationshipOrder distinguish a real 0 from an absent value: with this False the
        ''' element is skipped, and with it True a relationshipOrder of 0 is written as 0.
        ''' </summary>
        Private relationshipOrderFieldSpecified As Boolean
        
        Private restrictedDeleteField As Boolean
        
        Private restrictedDeleteFieldSpecified As Boolean
        
        Private restrictedPicklistField As Boolean
        
        Private scaleField As Integer
        
        Private soapTypeField As soapType
        
        Private sortableField As Boolean
        
        Private sortableFieldSpecified As Boolean
        
        Private typeField As fieldType
        
        Private uniqueField As Boolean
        
        Private updateableField As Boolean
        
        Private writeRequiresMasterReadField As Boolean
        
        ''' <summary>
        ''' The flag with the highest position in the class; the same rule as the other ...Specified
        ''' fields applies, so writeRequiresMasterRead is sent only when this is True.
        ''' </summary>
        Private writeRequiresMasterReadFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property autoNumber() As Boolean
            Get
                Return Me.autoNumberField
            End Get
            Set
                ' Assigns before notifying, so a handler that reads autoNumber during the event
                ' already sees the new value.
                Me.autoNumberField = value
                ' There is no equality check, so assigning the value the property already holds
                ' still raises PropertyChanged.
                Me.RaisePropertyChanged("autoNumber")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property byteLength() As Integer
            Get
                Return Me.byteLengthField
            End Get
            Set
                ' Order numbers run 0 to 45 across the XML-mapped properties; XmlSerializer
                ' requires Order on every serialized member once any member uses it, so a new
                ' property needs its own unique number.
                Me.byteLengthField = value
                Me.RaisePropertyChanged("byteLength")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property cascadeDelete() As Boolean
            Get
                Return Me.cascadeDeleteField
            End Get
            Set
                ' Setting cascadeDelete alone does not send it: with cascadeDelete = True and
                ' cascadeDeleteSpecified False, no cascadeDelete element is written at all.
                Me.cascadeDeleteField = value
                Me.RaisePropertyChanged("cascadeDelete")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cascadeDeleteSpecified() As Boolean
            Get
                ' Carries XmlIgnore, so the flag itself never appears in the XML; only its effect
                ' on cascadeDelete does.
                Return Me.cascadeDeleteFieldSpecified
            End Get
            Set
                ' Raises its own notification under the name cascadeDeleteSpecified, separate from
                ' the one for cascadeDelete, so a listener watching for either must handle both
                ' names.
                Me.cascadeDeleteFieldSpecified = value
                Me.RaisePropertyChanged("cascadeDeleteSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property dependentPicklist() As Boolean
            Get
                Return Me.dependentPicklistField
            End Get
            Set
                ' Same pairing as cascadeDelete: this value travels only when
                ' dependentPicklistSpecified is True.
                Me.dependentPicklistField = value
                Me.RaisePropertyChanged("dependentPicklist")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property digits() As Integer
            Get
                Return Me.digitsField
            End Get
            Set
                ' Stored as given, with no range check; negative or oversized counts pass through
                ' unchanged.
                Me.digitsField = value
                Me.RaisePropertyChanged("digits")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property externalId() As Boolean
            Get
                Return Me.externalIdField
            End Get
            Set
                ' Serialized only when externalIdSpecified is True; on reading, the flag goes True
                ' together with this value.
                Me.externalIdField = value
                Me.RaisePropertyChanged("externalId")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                ' The string literal passed to RaisePropertyChanged must match the property name
                ' exactly, because listeners compare names; renaming a property without updating
                ' its literal breaks bindings silently.
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property name() As String
            Get
                ' Returns nameField1, not nameFieldField, which belongs to the Boolean nameField
                ' property.
                Return Me.nameField1
            End Get
            Set
                Me.nameField1 = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property nameField() As Boolean
            Get
                Return Me.nameFieldField
            End Get
            Set
                ' Notifies as nameField, distinct from the name notification raised by the String
                ' property above.
                Me.nameFieldField = value
                Me.RaisePropertyChanged("nameField")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("picklistValues", IsNullable:=true, Order:=31)>  _
        Public Property picklistValues() As PicklistEntry()
            Get
                ' Returns the stored array itself, so a caller that changes its elements changes
                ' this Field's data directly.
                Return Me.picklistValuesField
            End Get
            Set
                ' Only replacing the whole array passes through here; changing an element inside
                ' the array raises no picklistValues notification.
                Me.picklistValuesField = value
                Me.RaisePropertyChanged("picklistValues")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("referenceTo", IsNullable:=true, Order:=34)>  _
        Public Property referenceTo() As String()
            Get
                ' Because XmlElement is applied to an array, each item is written as its own
                ' referenceTo element with no wrapper, e.g. {"Account", "Contact"} becomes two
                ' sibling referenceTo elements; with IsNullable True a Nothing item is written as
                ' a nil element instead of being dropped.
                Return Me.referenceToField
            End Get
            Set
                Me.referenceToField = value
                Me.RaisePropertyChanged("referenceTo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property relationshipOrder() As Integer
            Get
                Return Me.relationshipOrderField
            End Get
            Set
                ' Stored as given; whether it is sent depends on relationshipOrderSpecified, not
                ' on the value.
                Me.relationshipOrderField = value
                Me.RaisePropertyChanged("relationshipOrder")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property restrictedDeleteSpecified() As Boolean
            Get
                Return Me.restrictedDeleteFieldSpecified
            End Get
            Set
                ' Same pairing rule: restrictedDelete is written only while this flag is True.
                Me.restrictedDeleteFieldSpecified = value
                Me.RaisePropertyChanged("restrictedDeleteSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
        Public Property soapType() As soapType
            Get
                Return Me.soapTypeField
            End Get
            Set
                ' The property and its type share the name soapType; inside the class the declared
                ' type still resolves to soapType.
                Me.soapTypeField = value
                Me.RaisePropertyChanged("soapType")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
        Public Property type() As fieldType
            Get
                Return Me.typeField
            End Get
            Set
                ' Notifies under the name type, which listeners must match exactly.
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property writeRequiresMasterReadSpecified() As Boolean
            Get
                Return Me.writeRequiresMasterReadFieldSpecified
            End Get
            Set
                ' Last presence flag in the class; once any ...Specified flag is True its value is
                ' always written, even when it is False.
                Me.writeRequiresMasterReadFieldSpecified = value
                Me.RaisePropertyChanged("writeRequiresMasterReadSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Exposed through INotifyPropertyChanged, so code that binds through that interface
        ''' receives every notification raised by the setters above.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class goes through here, passing its own property name; being
        ''' Protected, it is reachable from derived types but not from outside callers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are cheap and free
            ' of errors when nothing listens; the sender is always this Field.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Partial Public Class PicklistEntry
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' PicklistEntry keeps its own backing fields and its own PropertyChanged event,
        ''' independent of the Field that holds it in picklistValues.
        ''' </summary>
        Private activeField As Boolean
        
        Private defaultValueField As Boolean
        
        Private labelField As String
        
        ''' <summary>
        ''' Raw bytes; on the wire they travel as base64 text, so the array holds the decoded bytes
        ''' rather than the encoded string.
        ''' </summary>
        Private validForField() As Byte
        
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                ' Same store-then-notify order as in Field.
                Me.activeField = value
                Me.RaisePropertyChanged("active")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property label() As String
            Get
                ' IsNullable True makes a Nothing label go out as an empty element marked nil
                ' rather than being left out, so a receiver can tell 'no label' from 'label not
                ' sent'.
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=3)>  _
        Public Property validFor() As Byte()
            Get
                ' Returns the stored array itself; writing into it alters this entry's bytes
                ' without raising validFor.
                Return Me.validForField
            End Get
            Set
                ' Encoding happens only at serialization time; the array kept here is the decoded
                ' form, held by reference.
                Me.validForField = value
                Me.RaisePropertyChanged("validFor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter value is the implicit Set parameter, which shadows the
                ' property of the same name, so the line stores the incoming string rather than
                ' reading or recursing into the property.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notifier as in Field, raising with this PicklistEntry as sender.
        ''' </summary>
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
    Partial Public Class RecordTypeInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' RecordTypeInfo has no ...Specified flags, so every one of its four members is always
        ''' written.
        ''' </summary>
        Private availableField As Boolean
        
        Private defaultRecordTypeMappingField As Boolean
        
        ''' <summary>
        ''' Unlike in Field, nameField here is simply the backing store of the name property.
        ''' </summary>
        Private nameField As String
        
        Private recordTypeIdField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property recordTypeId() As String
            Get
                ' IsNullable True: a Nothing recordTypeId is written as a nil element instead of
                ' being omitted.
                Return Me.recordTypeIdField
            End Get
            Set
                Me.recordTypeIdField = value
                Me.RaisePropertyChanged("recordTypeId")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises with this RecordTypeInfo as sender and the literal name from the calling
            ' setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="describeSObject", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Partial Public Class describeSObjectRequest
        
        ''' <summary>
        ''' Placed in the SOAP header, not the body, within the service namespace; a public field
        ''' instead of a property, so assignments raise no notifications.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' Each PackageVersion in the array is written as a packageVersions element inside the
        ''' header element; the array reference is stored as given.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
        Public PackageVersionHeader() As PackageVersion
        
        ''' <summary>
        ''' Another SOAP header, sent beside the session and package headers.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public LocaleOptions As LocaleOptions
        
        ''' <summary>
        ''' The only body member, written as Order 0 inside the describeSObject wrapper element
        ''' because IsWrapped is True.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public sObjectType As String
        
        ''' <summary>
        ''' Leaves every header and the body Nothing; callers then fill the public fields one by
        ''' one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four arguments into the fields of the same names; Me. is needed because each
        ''' parameter shadows its field, and arrays are stored by reference.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal LocaleOptions As LocaleOptions, ByVal sObjectType As String)
            MyBase.New
            Me.SessionHeader = SessionHeader
            Me.PackageVersionHeader = PackageVersionHeader
            Me.LocaleOptions = LocaleOptions
            Me.sObjectType = sObjectType
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="describeSObjectResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Partial Public Class describeSObjectResponse
        
        ''' <summary>
        ''' Response header; each LimitInfo is read from or written as a limitInfo element, and the
        ''' array is Nothing when none is set.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        ''' <summary>
        ''' The body result is wrapped in describeSObjectResponse; IsNullable True means an empty
        ''' result travels as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public result As DescribeSObjectResult
        
        ''' <summary>
        ''' Leaves the header array and the result Nothing until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given, with no null checks.
        ''' </summary>
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As DescribeSObjectResult)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="describeSObjects", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
    Partial Public Class describeSObjectsRequest
        
        ''' <summary>
        ''' Same header layout as describeSObjectRequest, so the same session, package and locale
        ''' values can be reused for either call.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' Entries go out as packageVersions elements inside the header, exactly as for the
        ''' single-type request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
        Public PackageVersionHeader() As PackageVersion
        
        ''' <summary>
        ''' Locale header, mirroring the single-type request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public LocaleOptions As LocaleOptions
        
        ''' <summary>
        ''' XmlElement on an array repeats the element without a wrapper, e.g. {"Account",
        ''' "Contact"} becomes two sObjectType elements inside describeSObjects; Nothing sends none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("sObjectType")>  _
        Public sObjectType() As String
        
        ''' <summary>
        ''' Starts with every header and sObjectType set to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same parameter order as the single-type constructor, except that sObjectType is an
        ''' array, stored by reference, so later edits to the caller's array show up in the request.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal LocaleOptions As LocaleOptions, ByVal sObjectType() As String)
            MyBase.New
            Me.SessionHeader = SessionHeader
            Me.PackageVersionHeader = PackageVersionHeader
            Me.LocaleOptions = LocaleOptions
            Me.sObjectType = sObjectType
        End Sub
    End Class
    
End Namespace
