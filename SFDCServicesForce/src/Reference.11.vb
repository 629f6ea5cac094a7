' Maps three record types of the SOAP namespace urn:sobject.enterprise.soap.sforce.com onto
' classes that XmlSerializer reads and writes, each deriving from sObject. Every public property
' is a pass-through over a private backing field. Its setter stores the value, then calls the
' inherited RaisePropertyChanged with the property's own name. XmlElement attributes fix each
' element's order and make a Nothing value appear as a nil element. Each nullable date or boolean
' also has a companion ...Specified flag that decides whether its element is written at all. The
' classes refer to one another: Name holds a RecordType, RecordType holds User references, and
' tanmatujyoho__History holds a Name as its creator.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Holds a person's login, contact and role data. Each lookup appears twice, as a nested object
''' (Profile, RecordType, UserRole) and as a string Id. No setter keeps the pair in step, so setting
''' ProfileId leaves Profile as it was, and both are serialized on their own. Its elements are
''' numbered Order 0 to 17 and follow whatever elements the base sObject writes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Name
    Inherits sObject
    
    Private aliasField As String
    
    Private emailField As String
    
    Private firstNameField As String
    
    ''' <summary>
    ''' Pairs with isActiveFieldSpecified below. The serializer writes IsActive only while that flag
    ''' is True, and sets the flag when it reads an IsActive element.
    ''' </summary>
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private lastNameField As String
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backs Name1, which travels in XML as the &lt;Name&gt; element rather than &lt;Name1&gt;.
    ''' </summary>
    Private name1Field As String
    
    Private phoneField As String
    
    Private profileField As Profile
    
    Private profileIdField As String
    
    Private recordTypeField As RecordType
    
    Private recordTypeIdField As String
    
    Private titleField As String
    
    Private typeField As String
    
    Private userRoleField As UserRole
    
    Private userRoleIdField As String
    
    Private usernameField As String
    
    ''' <summary>
    ''' Alias is bracketed because it is a Visual Basic keyword; the XML element is still named
    ''' Alias. IsNullable:=true means a Nothing value is written as an empty element marked
    ''' xsi:nil="true" instead of being left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property [Alias]() As String
        Get
            Return Me.aliasField
        End Get
        Set
            Me.aliasField = value
            ' Notification follows the store, so a handler that reads Alias sees the new value.
            ' The setter makes no comparison, so the call happens even when the same value is
            ' assigned again.
            Me.RaisePropertyChanged("Alias")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
            Me.RaisePropertyChanged("Email")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
            Me.RaisePropertyChanged("FirstName")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting IsActive does not touch IsActiveSpecified. For example, assigning IsActive = True
    ''' while the flag stays False sends no IsActive element at all, so callers must set both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to IsActive by the
    ''' "Specified" suffix on that exact name, so renaming either property breaks the pairing
    ''' silently.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            Me.isActiveFieldSpecified = value
            Me.RaisePropertyChanged("IsActiveSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
            Me.RaisePropertyChanged("LastName")
        End Set
    End Property
    
    ''' <summary>
    ''' With LastReferencedDateSpecified True and this value Nothing, IsNullable makes the
    ''' serializer emit a nil element. With the flag False, nothing is emitted whatever the value
    ''' holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
            Me.RaisePropertyChanged("LastReferencedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set
            Me.lastReferencedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastReferencedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same pairing with LastViewedDateSpecified, which this getter and setter neither
    ''' read nor change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
            Me.RaisePropertyChanged("LastViewedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set
            Me.lastViewedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastViewedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The "Name" argument sets the XML element name, so Name1 is read from and written to
    ''' &lt;Name&gt;. Changing that string changes the wire format, but renaming the property does
    ''' not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Name", IsNullable:=true, Order:=7)>  _
    Public Property Name1() As String
        Get
            Return Me.name1Field
        End Get
        Set
            Me.name1Field = value
            ' The notification carries the property name "Name1", not the XML element name "Name".
            Me.RaisePropertyChanged("Name1")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
            Me.RaisePropertyChanged("Phone")
        End Set
    End Property
    
    ''' <summary>
    ''' The nested Profile is written in place as a &lt;Profile&gt; element holding its own members,
    ''' or as a nil element when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Profile() As Profile
        Get
            Return Me.profileField
        End Get
        Set
            Me.profileField = value
            Me.RaisePropertyChanged("Profile")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property ProfileId() As String
        Get
            Return Me.profileIdField
        End Get
        Set
            Me.profileIdField = value
            Me.RaisePropertyChanged("ProfileId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property RecordType() As RecordType
        Get
            Return Me.recordTypeField
        End Get
        Set
            Me.recordTypeField = value
            Me.RaisePropertyChanged("RecordType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property RecordTypeId() As String
        Get
            Return Me.recordTypeIdField
        End Get
        Set
            Me.recordTypeIdField = value
            Me.RaisePropertyChanged("RecordTypeId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property UserRole() As UserRole
        Get
            Return Me.userRoleField
        End Get
        Set
            Me.userRoleField = value
            Me.RaisePropertyChanged("UserRole")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property UserRoleId() As String
        Get
            Return Me.userRoleIdField
        End Get
        Set
            Me.userRoleIdField = value
            Me.RaisePropertyChanged("UserRoleId")
        End Set
    End Property
    
    ''' <summary>
    ''' Username is the last element, at Order 17. Any new member here needs its own Order number,
    ''' because once one member of a class uses Order, XmlSerializer requires it on every serialized
    ''' member of that class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Username() As String
        Get
            Return Me.usernameField
        End Get
        Set
            Me.usernameField = value
            Me.RaisePropertyChanged("Username")
        End Set
    End Property
End Class

''' <summary>
''' Describes a record type: its names, description, active flag, target object type and audit users
''' and times. Four value members carry Specified flags: CreatedDate, IsActive, LastModifiedDate and
''' SystemModstamp. CreatedBy and LastModifiedBy are nested User objects kept beside their string
''' Ids, and nothing links the two.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RecordType
    Inherits sObject
    
    Private businessProcessIdField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Pairs with createdDateFieldSpecified. A value stored here stays off the wire until that flag
    ''' is True.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private developerNameField As String
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    Private sobjectTypeField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property BusinessProcessId() As String
        Get
            Return Me.businessProcessIdField
        End Get
        Set
            Me.businessProcessIdField = value
            Me.RaisePropertyChanged("BusinessProcessId")
        End Set
    End Property
    
    ''' <summary>
    ''' CreatedBy is serialized as a nested User element. Nothing becomes a nil element, and
    ''' CreatedById is written separately whatever this holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    ''' <summary>
    ''' A caller that fills in only CreatedDate sends no CreatedDate element until
    ''' CreatedDateSpecified is also set to True. After a read, the flag shows whether the element
    ''' arrived.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other flags, this one carries XmlIgnore and is matched to CreatedDate by name, so
    ''' it never appears in the XML itself.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
            Me.RaisePropertyChanged("DeveloperName")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike Name.IsActive, this pair sits at Order 6 within RecordType. The same rule holds: the
    ''' element is written only while IsActiveSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            Me.isActiveFieldSpecified = value
            Me.RaisePropertyChanged("IsActiveSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedBy, LastModifiedById and LastModifiedDate are three independent members.
    ''' Updating one never updates the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Here the property and the element share the name Name, so no element-name argument is
    ''' needed, unlike Name1 in the Name class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property SobjectType() As String
        Get
            Return Me.sobjectTypeField
        End Get
        Set
            Me.sobjectTypeField = value
            Me.RaisePropertyChanged("SobjectType")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp is the last value-type member and is paired with SystemModstampSpecified
    ''' below. Both must be set for the element to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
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
End Class

''' <summary>
''' Holds one change-history entry: which Field changed, its old and new values, who made the change
''' and when, and the parent tanmatujyoho__c record as both object and Id. Two value members carry
''' Specified flags, CreatedDate and IsDeleted. The rest are reference types written as nil when
''' Nothing.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class tanmatujyoho__History
    Inherits sObject
    
    ''' <summary>
    ''' Typed as the Name class from this file rather than User, so creator data read from XML is
    ''' built into a Name instance.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' NewValue and OldValue are typed Object. XmlSerializer records the runtime type of a value as
    ''' an xsi:type attribute and uses that attribute on read to rebuild it. For example, a String
    ''' written out comes back as a String.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    Private parentField As tanmatujyoho__c
    
    Private parentIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Follows the CreatedDate rule used in RecordType: the element is sent only once
    ''' CreatedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("Field")
        End Set
    End Property
    
    ''' <summary>
    ''' IsDeleted pairs with IsDeletedSpecified. A caller reading history should check the flag
    ''' first, because False means the element was absent, not that IsDeleted is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The value is stored by reference without conversion, and the notification fires even when
    ''' the same object is assigned again.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set
            Me.newValueField = value
            Me.RaisePropertyChanged("NewValue")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property
    
    ''' <summary>
    ''' Parent is the nested tanmatujyoho__c record, written as a &lt;Parent&gt; element or as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As tanmatujyoho__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    ''' <summary>
    ''' ParentId is the final element at Order 8. Setting it does not change Parent, and both are
    ''' serialized as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class
