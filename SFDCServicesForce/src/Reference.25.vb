' Defines two SOAP data classes, WebLink and Vote, that derive from sObject and map the elements
' of the urn:sobject.enterprise.soap.sforce.com type onto private backing fields exposed as public
' properties. XmlSerializer reads and writes those properties in the fixed sequence given by each
' Order value. Every setter stores the value first and then calls the inherited
' RaisePropertyChanged with the property's name, so a handler that reads the property sees the new
' value. Each Nullable value-type element is paired with a Boolean XxxSpecified property that the
' serializer checks to decide whether the element is written at all, while String and User
' elements rely only on IsNullable. Both classes are Partial, so other members may be declared in
' other parts.
Option Strict On
Option Explicit On



<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class WebLink
    Inherits sObject
    
    ''' <summary>
    ''' Holds a nested User record. As a reference type it has no Specified flag, so when it is
    ''' Nothing the property's IsNullable:=true makes the serializer write an element marked xsi:nil
    ''' instead of leaving it out.
    ''' </summary>
    Private createdByField As User
    
    ''' <summary>
    ''' Id string kept separately from createdByField. Nothing in this class keeps the two in
    ''' agreement, so setting one leaves the other unchanged.
    ''' </summary>
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable date behind CreatedDate. Nothing means no value was read from XML or assigned by
    ''' code.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Paired flag for createdDateField. XmlSerializer writes the CreatedDate element only while
    ''' this is True, and sets it to True itself when the element appears in XML being read.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' String elements have no Specified flag. A Nothing string is sent as xsi:nil, while an empty
    ''' string is sent as an empty element, so the two reach the service differently.
    ''' </summary>
    Private descriptionField As String
    
    Private displayTypeField As String
    
    Private encodingKeyField As String
    
    ''' <summary>
    ''' Three-state Boolean (True, False or Nothing), with a companion Specified flag so that an
    ''' absent element can be told apart from an explicit False.
    ''' </summary>
    Private hasMenubarField As System.Nullable(Of Boolean)
    
    Private hasMenubarFieldSpecified As Boolean
    
    Private hasScrollbarsField As System.Nullable(Of Boolean)
    
    Private hasScrollbarsFieldSpecified As Boolean
    
    Private hasToolbarField As System.Nullable(Of Boolean)
    
    Private hasToolbarFieldSpecified As Boolean
    
    ''' <summary>
    ''' Example: with Height = 600 and HeightSpecified left False, the Height element is omitted
    ''' entirely. With HeightSpecified True and Height Nothing, an element marked xsi:nil is sent
    ''' instead.
    ''' </summary>
    Private heightField As System.Nullable(Of Integer)
    
    Private heightFieldSpecified As Boolean
    
    Private isProtectedField As System.Nullable(Of Boolean)
    
    Private isProtectedFieldSpecified As Boolean
    
    Private isResizableField As System.Nullable(Of Boolean)
    
    Private isResizableFieldSpecified As Boolean
    
    ''' <summary>
    ''' Second nested User reference, treated like createdByField: it has no Specified flag and is
    ''' nil-marked when Nothing.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private linkTypeField As String
    
    Private masterLabelField As String
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    Private openTypeField As String
    
    Private pageOrSobjectTypeField As String
    
    Private positionField As String
    
    Private requireRowSelectionField As System.Nullable(Of Boolean)
    
    Private requireRowSelectionFieldSpecified As Boolean
    
    Private scontrolIdField As String
    
    Private showsLocationField As System.Nullable(Of Boolean)
    
    Private showsLocationFieldSpecified As Boolean
    
    Private showsStatusField As System.Nullable(Of Boolean)
    
    Private showsStatusFieldSpecified As Boolean
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private urlField As String
    
    ''' <summary>
    ''' Nullable integer paired with widthFieldSpecified, following the same rule as heightField.
    ''' </summary>
    Private widthField As System.Nullable(Of Integer)
    
    Private widthFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            ' Returns the stored reference as is. No lazy creation happens, so a record read
            ' without this element yields Nothing here.
            Return Me.createdByField
        End Get
        Set
            ' Assignment comes before the notification so that handlers reading CreatedBy observe
            ' the new reference.
            Me.createdByField = value
            ' No comparison with the old value is made, so assigning the same value again still
            ' raises the notification.
            Me.RaisePropertyChanged("CreatedBy")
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
            ' The literal must match the property name exactly. Renaming the property without
            ' changing this string would leave the notification naming a property that no longer
            ' exists.
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Assigning a date here does not touch CreatedDateSpecified. Callers must also set
            ' that flag to True or the date will not be serialized.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Changing the flag raises its own notification, separate from the one raised when the
            ' date itself changes.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            ' Stores the string unchecked. No length or content rule is enforced on this side, so
            ' any limits apply only where the record is received.
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property DisplayType() As String
        Get
            Return Me.displayTypeField
        End Get
        Set
            Me.displayTypeField = value
            Me.RaisePropertyChanged("DisplayType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property EncodingKey() As String
        Get
            Return Me.encodingKeyField
        End Get
        Set
            Me.encodingKeyField = value
            ' Notifies under "EncodingKey", matching the property name, as every setter in this
            ' class does for its own property.
            Me.RaisePropertyChanged("EncodingKey")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property HasMenubar() As System.Nullable(Of Boolean)
        Get
            Return Me.hasMenubarField
        End Get
        Set
            ' Any of the three states can be stored, but none is written unless
            ' HasMenubarSpecified is True. In that case Nothing becomes xsi:nil.
            Me.hasMenubarField = value
            Me.RaisePropertyChanged("HasMenubar")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasMenubarSpecified() As Boolean
        Get
            Return Me.hasMenubarFieldSpecified
        End Get
        Set
            ' Setting this flag False suppresses the HasMenubar element even when HasMenubar holds
            ' True or False.
            Me.hasMenubarFieldSpecified = value
            Me.RaisePropertyChanged("HasMenubarSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property HasScrollbars() As System.Nullable(Of Boolean)
        Get
            Return Me.hasScrollbarsField
        End Get
        Set
            ' Like the other Boolean? setters, this leaves the companion Specified flag alone.
            Me.hasScrollbarsField = value
            Me.RaisePropertyChanged("HasScrollbars")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasScrollbarsSpecified() As Boolean
        Get
            Return Me.hasScrollbarsFieldSpecified
        End Get
        Set
            Me.hasScrollbarsFieldSpecified = value
            Me.RaisePropertyChanged("HasScrollbarsSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property HasToolbar() As System.Nullable(Of Boolean)
        Get
            Return Me.hasToolbarField
        End Get
        Set
            ' Stores the value without changing HasToolbarSpecified. The two must be set together
            ' for the value to be sent.
            Me.hasToolbarField = value
            Me.RaisePropertyChanged("HasToolbar")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasToolbarSpecified() As Boolean
        Get
            Return Me.hasToolbarFieldSpecified
        End Get
        Set
            Me.hasToolbarFieldSpecified = value
            Me.RaisePropertyChanged("HasToolbarSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Height() As System.Nullable(Of Integer)
        Get
            Return Me.heightField
        End Get
        Set
            ' Stores the integer without any range check, so negative or zero sizes are passed
            ' through unchanged.
            Me.heightField = value
            Me.RaisePropertyChanged("Height")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HeightSpecified() As Boolean
        Get
            Return Me.heightFieldSpecified
        End Get
        Set
            ' The serializer also sets this flag to True when it reads a Height element, including
            ' one marked nil.
            Me.heightFieldSpecified = value
            Me.RaisePropertyChanged("HeightSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property IsProtected() As System.Nullable(Of Boolean)
        Get
            Return Me.isProtectedField
        End Get
        Set
            ' Same pairing as the other Nullable properties. IsProtectedSpecified must be True for
            ' this value to appear in output.
            Me.isProtectedField = value
            Me.RaisePropertyChanged("IsProtected")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsProtectedSpecified() As Boolean
        Get
            Return Me.isProtectedFieldSpecified
        End Get
        Set
            Me.isProtectedFieldSpecified = value
            Me.RaisePropertyChanged("IsProtectedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property IsResizable() As System.Nullable(Of Boolean)
        Get
            Return Me.isResizableField
        End Get
        Set
            ' Value and presence are tracked separately. Clearing the value to Nothing does not
            ' clear IsResizableSpecified.
            Me.isResizableField = value
            Me.RaisePropertyChanged("IsResizable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsResizableSpecified() As Boolean
        Get
            Return Me.isResizableFieldSpecified
        End Get
        Set
            Me.isResizableFieldSpecified = value
            Me.RaisePropertyChanged("IsResizableSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            ' Mirrors CreatedBy: it stores the nested User and notifies, without updating
            ' LastModifiedById.
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' The date is kept as given. No time-zone conversion happens in this setter.
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            ' Controls whether LastModifiedDate is serialized. The serializer sets it to True
            ' automatically when it reads that element.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property LinkType() As String
        Get
            Return Me.linkTypeField
        End Get
        Set
            Me.linkTypeField = value
            Me.RaisePropertyChanged("LinkType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            ' Plain string store followed by notification. An empty string and Nothing are kept
            ' distinct.
            Me.masterLabelField = value
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            ' Stored as given. Nothing or an empty string here serializes as described for
            ' Description.
            Me.namespacePrefixField = value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property OpenType() As String
        Get
            Return Me.openTypeField
        End Get
        Set
            Me.openTypeField = value
            Me.RaisePropertyChanged("OpenType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property PageOrSobjectType() As String
        Get
            Return Me.pageOrSobjectTypeField
        End Get
        Set
            ' Element position 20 in the sequence. Reordering Order values changes where this
            ' element appears in the XML.
            Me.pageOrSobjectTypeField = value
            Me.RaisePropertyChanged("PageOrSobjectType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property Position() As String
        Get
            Return Me.positionField
        End Get
        Set
            Me.positionField = value
            Me.RaisePropertyChanged("Position")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property RequireRowSelection() As System.Nullable(Of Boolean)
        Get
            Return Me.requireRowSelectionField
        End Get
        Set
            ' Setting a value here has no effect on output until RequireRowSelectionSpecified is
            ' also True.
            Me.requireRowSelectionField = value
            Me.RaisePropertyChanged("RequireRowSelection")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RequireRowSelectionSpecified() As Boolean
        Get
            Return Me.requireRowSelectionFieldSpecified
        End Get
        Set
            Me.requireRowSelectionFieldSpecified = value
            Me.RaisePropertyChanged("RequireRowSelectionSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property ScontrolId() As String
        Get
            Return Me.scontrolIdField
        End Get
        Set
            ' Id string with no Specified flag. When it is Nothing, an element marked xsi:nil is
            ' written.
            Me.scontrolIdField = value
            Me.RaisePropertyChanged("ScontrolId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property ShowsLocation() As System.Nullable(Of Boolean)
        Get
            Return Me.showsLocationField
        End Get
        Set
            ' Stores only the value; ShowsLocationSpecified decides whether the element is
            ' emitted.
            Me.showsLocationField = value
            Me.RaisePropertyChanged("ShowsLocation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShowsLocationSpecified() As Boolean
        Get
            Return Me.showsLocationFieldSpecified
        End Get
        Set
            Me.showsLocationFieldSpecified = value
            Me.RaisePropertyChanged("ShowsLocationSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property ShowsStatus() As System.Nullable(Of Boolean)
        Get
            Return Me.showsStatusField
        End Get
        Set
            ' Stores the value only and leaves ShowsStatusSpecified untouched.
            Me.showsStatusField = value
            Me.RaisePropertyChanged("ShowsStatus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShowsStatusSpecified() As Boolean
        Get
            Return Me.showsStatusFieldSpecified
        End Get
        Set
            Me.showsStatusFieldSpecified = value
            Me.RaisePropertyChanged("ShowsStatusSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' Both this date and its flag must be set for the value to be sent, as with
            ' CreatedDate.
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' The serializer sets this to True when it reads a SystemModstamp element, so a
            ' round-tripped record writes the element back out.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property Url() As String
        Get
            Return Me.urlField
        End Get
        Set
            ' Order 27 places Url after SystemModstamp (26) and before Width (28) in written XML.
            ' Reads expect the same sequence.
            Me.urlField = value
            Me.RaisePropertyChanged("Url")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property Width() As System.Nullable(Of Integer)
        Get
            Return Me.widthField
        End Get
        Set
            ' Width is serialized only when WidthSpecified is True. Assigning 800 alone leaves the
            ' element out.
            Me.widthField = value
            Me.RaisePropertyChanged("Width")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WidthSpecified() As Boolean
        Get
            Return Me.widthFieldSpecified
        End Get
        Set
            ' Last member of WebLink; its notification follows the same store-then-notify order as
            ' every other setter.
            Me.widthFieldSpecified = value
            Me.RaisePropertyChanged("WidthSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Vote
    Inherits sObject
    
    ''' <summary>
    ''' Nested User record. As a reference type it has no Specified flag and is nil-marked when
    ''' Nothing.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nullable Boolean with its own Specified flag, so the serializer can distinguish an absent
    ''' element from an explicit False.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed as Name while parentIdField holds the id string. Setting one does not update the
    ''' other.
    ''' </summary>
    Private parentField As Name
    
    Private parentIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backs the bracketed [Type] property. The brackets are needed because Type is a reserved word
    ''' in Visual Basic, and the element name still comes out as Type.
    ''' </summary>
    Private typeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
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
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Assigning the date leaves CreatedDateSpecified as it was. Set both for the date to
            ' be written.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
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
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' Stores True, False or Nothing. The value is emitted only when IsDeletedSpecified is
            ' True.
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            ' Cleared by default, so a new Vote sends no IsDeleted element until this flag is set.
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Parent() As Name
        Get
            Return Me.parentField
        End Get
        Set
            ' Replaces the nested Name object and notifies. ParentId keeps its previous value.
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' Same value-and-flag pairing as CreatedDate. SystemModstampSpecified governs output.
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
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
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property [Type]() As String
        Get
            ' Returns the stored string, or Nothing when no Type element was read or assigned.
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            ' Passes "Type" without brackets, because the brackets are only Visual Basic syntax
            ' and are not part of the property's name.
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class
