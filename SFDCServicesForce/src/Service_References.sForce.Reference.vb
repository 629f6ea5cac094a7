
''' <summary>
''' Data classes that XmlSerializer converts to and from elements of the
''' urn:enterprise.soap.sforce.com namespace: a session header, a package version, locale options, a
''' usage/limit record, an object description and its child relationships. Each class stores values
''' in private backing fields and exposes them through properties. The XmlElement Order values on
''' those properties fix the sequence in which elements are written. Every setter raises
''' PropertyChanged through the class's own RaisePropertyChanged, so binding clients see changes
''' made by code and by deserialization alike. DescribeSObjectResult holds arrays of
''' ChildRelationship, Field and RecordTypeInfo, so one parsed response becomes a small object tree.
''' A few Booleans carry a companion Specified flag that decides whether their element is written at
''' all.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SessionHeader
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing. The element is not marked IsNullable, so XmlSerializer leaves the
    ''' sessionId element out entirely until a value is assigned.
    ''' </summary>
    Private sessionIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property sessionId() As String
        Get
            Return Me.sessionIdField
        End Get
        Set
            Me.sessionIdField = value
            ' Fires on every assignment, even when the new value equals the old one, and also
            ' while XmlSerializer fills the object from a message.
            Me.RaisePropertyChanged("sessionId")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer handles only public fields and properties, so handlers attached to this event
    ''' never become part of the XML.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden delegate field VB creates for the event. Copying it
        ' to a local first means a handler removed on another thread between the check and the
        ' call cannot leave Nothing to invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' The name is passed through unchanged, so each setter must supply the exact property
            ' name for bound views to refresh the right value.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class PackageVersion
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' An Integer with no Specified companion is always written. A version never set therefore goes
    ''' out as 0 rather than being omitted.
    ''' </summary>
    Private majorNumberField As Integer
    
    Private minorNumberField As Integer
    
    ''' <summary>
    ''' The element name comes from the property name, namespace. The brackets on the property only
    ''' escape the VB keyword and do not appear in the XML.
    ''' </summary>
    Private namespaceField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property majorNumber() As Integer
        Get
            Return Me.majorNumberField
        End Get
        Set
            Me.majorNumberField = value
            Me.RaisePropertyChanged("majorNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property minorNumber() As Integer
        Get
            Return Me.minorNumberField
        End Get
        Set
            Me.minorNumberField = value
            Me.RaisePropertyChanged("minorNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property [namespace]() As String
        Get
            Return Me.namespaceField
        End Get
        Set
            Me.namespaceField = value
            ' The notice uses the plain name namespace, matching the XML element rather than the
            ' bracketed VB spelling.
            Me.RaisePropertyChanged("namespace")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same pattern as SessionHeader: take a local snapshot of the delegate, then invoke it
        ' only when at least one handler is attached.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class LocaleOptions
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AnonymousType on this class means it has no named schema type of its own. It is used
    ''' directly as the content of an element, which carries its single language value.
    ''' </summary>
    Private languageField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
            ' Raised once per assignment. There is no equality check, so repeated identical
            ' assignments each notify listeners.
            Me.RaisePropertyChanged("language")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy guards against the handler list becoming empty between the Nothing test
        ' and the call below.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class LimitInfo
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both integers default to 0. A record built in code without setting them reads as zero used
    ''' out of a zero limit, and is still serialized with those zeros.
    ''' </summary>
    Private currentField As Integer
    
    Private limitField As Integer
    
    ''' <summary>
    ''' A string left as Nothing is skipped on output, because type is not marked IsNullable.
    ''' </summary>
    Private typeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property current() As Integer
        Get
            Return Me.currentField
        End Get
        Set
            Me.currentField = value
            Me.RaisePropertyChanged("current")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property limit() As Integer
        Get
            Return Me.limitField
        End Get
        Set
            Me.limitField = value
            ' Only stores the number; nothing here checks it against current, so current greater
            ' than limit is accepted as is.
            Me.RaisePropertyChanged("limit")
        End Set
    End Property
    
    '''<remarks/>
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
        ' Without this snapshot, a concurrent unsubscribe could clear the event between the check
        ' and the invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeSObjectResult
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields are declared in the same order as the Order values 0 through 27 on the
    ''' properties below, which is the order XmlSerializer writes elements. A new property must take
    ''' an Order that keeps the sequence intended on the wire.
    ''' </summary>
    Private activateableField As Boolean
    
    ''' <summary>
    ''' Serialized as repeated childRelationships elements with no wrapping element. A Nothing or
    ''' empty array produces no elements at all.
    ''' </summary>
    Private childRelationshipsField() As ChildRelationship
    
    Private compactLayoutableField As Boolean
    
    Private createableField As Boolean
    
    Private customField As Boolean
    
    Private customSettingField As Boolean
    
    Private deletableField As Boolean
    
    Private deprecatedAndHiddenField As Boolean
    
    Private feedEnabledField As Boolean
    
    ''' <summary>
    ''' Because the fields element is IsNullable, a Nothing entry inside the array is written as an
    ''' element marked xsi:nil instead of being skipped.
    ''' </summary>
    Private fieldsField() As Field
    
    ''' <summary>
    ''' Nullable on the wire: Nothing produces an explicit nil keyPrefix element rather than
    ''' dropping it.
    ''' </summary>
    Private keyPrefixField As String
    
    Private labelField As String
    
    Private labelPluralField As String
    
    Private layoutableField As Boolean
    
    Private mergeableField As Boolean
    
    Private nameField As String
    
    Private queryableField As Boolean
    
    ''' <summary>
    ''' Unlike fields, this array is not IsNullable, so Nothing entries are simply not written.
    ''' </summary>
    Private recordTypeInfosField() As RecordTypeInfo
    
    Private replicateableField As Boolean
    
    Private retrieveableField As Boolean
    
    Private searchLayoutableField As Boolean
    
    ''' <summary>
    ''' Presence flag paired with searchLayoutableField. While it is False the searchLayoutable
    ''' element is omitted whatever its value, and XmlSerializer sets it to True when it reads that
    ''' element.
    ''' </summary>
    Private searchLayoutableFieldSpecified As Boolean
    
    Private searchableField As Boolean
    
    Private triggerableField As Boolean
    
    ''' <summary>
    ''' Same presence rule for triggerable: the value is sent only when this flag is True.
    ''' </summary>
    Private triggerableFieldSpecified As Boolean
    
    Private undeletableField As Boolean
    
    Private updateableField As Boolean
    
    ''' <summary>
    ''' urlDetail, urlEdit and urlNew are all IsNullable, so each one left as Nothing is still
    ''' emitted as a nil element.
    ''' </summary>
    Private urlDetailField As String
    
    Private urlEditField As String
    
    Private urlNewField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property activateable() As Boolean
        Get
            Return Me.activateableField
        End Get
        Set
            Me.activateableField = value
            Me.RaisePropertyChanged("activateable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("childRelationships", Order:=1)>  _
    Public Property childRelationships() As ChildRelationship()
        Get
            ' Returns the stored array itself, not a copy. Changing an entry through this
            ' reference alters the object without raising PropertyChanged; only assigning a whole
            ' array through the setter does.
            Return Me.childRelationshipsField
        End Get
        Set
            Me.childRelationshipsField = value
            Me.RaisePropertyChanged("childRelationships")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property compactLayoutable() As Boolean
        Get
            Return Me.compactLayoutableField
        End Get
        Set
            Me.compactLayoutableField = value
            Me.RaisePropertyChanged("compactLayoutable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property customSetting() As Boolean
        Get
            Return Me.customSettingField
        End Get
        Set
            Me.customSettingField = value
            Me.RaisePropertyChanged("customSetting")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
    <System.Xml.Serialization.XmlElementAttribute("fields", IsNullable:=true, Order:=9)>  _
    Public Property fields() As Field()
        Get
            ' Returns the live array, so per-element edits go unnoticed by listeners. Assign a new
            ' array to get a fields notification.
            Return Me.fieldsField
        End Get
        Set
            Me.fieldsField = value
            Me.RaisePropertyChanged("fields")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property keyPrefix() As String
        Get
            Return Me.keyPrefixField
        End Get
        Set
            ' Assigning Nothing here does not remove keyPrefix from output; it turns it into a nil
            ' element because of IsNullable.
            Me.keyPrefixField = value
            Me.RaisePropertyChanged("keyPrefix")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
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
    <System.Xml.Serialization.XmlElementAttribute("recordTypeInfos", Order:=17)>  _
    Public Property recordTypeInfos() As RecordTypeInfo()
        Get
            ' Array reference returned directly. Callers that modify it in place share that change
            ' with every other holder of this result.
            Return Me.recordTypeInfosField
        End Get
        Set
            Me.recordTypeInfosField = value
            Me.RaisePropertyChanged("recordTypeInfos")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property searchLayoutable() As Boolean
        Get
            Return Me.searchLayoutableField
        End Get
        Set
            ' Setting this value alone does not make it serialize. searchLayoutableSpecified must
            ' also be True, or the element is omitted and a receiver sees no value.
            Me.searchLayoutableField = value
            Me.RaisePropertyChanged("searchLayoutable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property searchLayoutableSpecified() As Boolean
        Get
            ' XmlIgnore stops the flag from becoming an element of its own. XmlSerializer still
            ' links it to searchLayoutable because of its name ending in Specified.
            Return Me.searchLayoutableFieldSpecified
        End Get
        Set
            Me.searchLayoutableFieldSpecified = value
            ' Presence changes get their own notice, separate from the searchLayoutable value, so
            ' listeners can tell the two apart.
            Me.RaisePropertyChanged("searchLayoutableSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property triggerable() As Boolean
        Get
            Return Me.triggerableField
        End Get
        Set
            ' As with searchLayoutable, pair this with triggerableSpecified = True when building a
            ' message, or the value is dropped from output.
            Me.triggerableField = value
            Me.RaisePropertyChanged("triggerable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property triggerableSpecified() As Boolean
        Get
            Return Me.triggerableFieldSpecified
        End Get
        Set
            Me.triggerableFieldSpecified = value
            ' Notifies under triggerableSpecified, distinct from the triggerable value notice.
            Me.RaisePropertyChanged("triggerableSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property urlDetail() As String
        Get
            Return Me.urlDetailField
        End Get
        Set
            ' With IsNullable, Nothing is sent as an explicit nil urlDetail element, not left out.
            Me.urlDetailField = value
            Me.RaisePropertyChanged("urlDetail")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property urlEdit() As String
        Get
            Return Me.urlEditField
        End Get
        Set
            Me.urlEditField = value
            Me.RaisePropertyChanged("urlEdit")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property urlNew() As String
        Get
            Return Me.urlNewField
        End Get
        Set
            ' Same nil-on-Nothing rule as urlDetail and urlEdit applies to urlNew.
            Me.urlNewField = value
            Me.RaisePropertyChanged("urlNew")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Snapshot of the event delegate, so the check and the invoke use the same handler list.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class ChildRelationship
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each instance is one entry of DescribeSObjectResult.childRelationships. Its values appear on
    ''' the wire in Order 0 through 5, and restrictedDelete also has a presence flag.
    ''' </summary>
    Private cascadeDeleteField As Boolean
    
    Private childSObjectField As String
    
    Private deprecatedAndHiddenField As Boolean
    
    ''' <summary>
    ''' The property is named field. This backing field has the doubled suffix that the naming
    ''' pattern produces.
    ''' </summary>
    Private fieldField As String
    
    Private relationshipNameField As String
    
    Private restrictedDeleteField As Boolean
    
    ''' <summary>
    ''' While False, restrictedDelete is left out of the output regardless of its value.
    ''' XmlSerializer sets this to True when it reads a restrictedDelete element.
    ''' </summary>
    Private restrictedDeleteFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property cascadeDelete() As Boolean
        Get
            Return Me.cascadeDeleteField
        End Get
        Set
            Me.cascadeDeleteField = value
            ' Like every setter here, this notifies even when the assigned value is unchanged.
            Me.RaisePropertyChanged("cascadeDelete")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property childSObject() As String
        Get
            Return Me.childSObjectField
        End Get
        Set
            Me.childSObjectField = value
            Me.RaisePropertyChanged("childSObject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property restrictedDelete() As Boolean
        Get
            Return Me.restrictedDeleteField
        End Get
        Set
            Me.restrictedDeleteField = value
            ' Assigning True or False here does not by itself put the element in the output;
            ' restrictedDeleteSpecified decides that.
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
            Me.restrictedDeleteFieldSpecified = value
            ' The flag's own change notice, so a binding can react to presence separately from the
            ' restrictedDelete value.
            Me.RaisePropertyChanged("restrictedDeleteSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Local copy of the delegate, taken so the Nothing test and the call below see the same
        ' set of handlers.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' The sender is this instance. Handlers can read the new value back through the
            ' property named in the event arguments.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
