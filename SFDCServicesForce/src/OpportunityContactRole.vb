' Holds one record that links a contact to an opportunity with a role text and a primary flag,
' shaped for XmlSerializer and derived from sObject. Properties are thin wrappers over private
' fields, and each setter stores the value and then passes the property name to the inherited
' RaisePropertyChanged. Elements follow Order 0 through 13. The dates and the two Boolean values,
' for deletion and primary, are paired with Specified flags. XmlSerializer reads those flags to
' decide whether to write each element and sets them when it reads one. Assigning the value alone
' leaves its flag False.
Imports System.Xml.Serialization
Imports System.ComponentModel



''' <summary>
''' XmlSerializer binds incoming elements only when their namespace matches the one given on
''' XmlType, so changing it makes every property read back as unset. DesignerCategory "code" makes
''' designers open the class as code.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class OpportunityContactRole
    Inherits sObject
    
    ''' <summary>
    ''' The nested Contact and contactIdField are separate values. Setting Contact does not copy its
    ''' identifier here, so a caller that needs both must assign both.
    ''' </summary>
    Private contactField As Contact
    
    Private contactIdField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Its default of False means CreatedDate is left out of outgoing XML until the flag is raised.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds one of three states: Nothing, True or False. Nothing with isPrimaryFieldSpecified True
    ''' is written as an xsi:nil element, whereas the flag False omits the element whatever this
    ''' holds.
    ''' </summary>
    Private isPrimaryField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' XmlSerializer sets this when an IsPrimary element is read; otherwise only a caller changes
    ''' it.
    ''' </summary>
    Private isPrimaryFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private opportunityField As Opportunity
    
    ''' <summary>
    ''' The identifier is kept as a raw string, and this class does no format or length check on it.
    ''' </summary>
    Private opportunityIdField As String
    
    ''' <summary>
    ''' Role text stored as given. An empty string and Nothing are distinct: Nothing is written as
    ''' xsi:nil and an empty string as an empty element.
    ''' </summary>
    Private roleField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Contact() As Contact
        Get
            Return Me.contactField
        End Get
        Set
            Me.contactField = value
            ' The notification runs after the field is written, so anything reached through
            ' RaisePropertyChanged that reads Contact sees the new value.
            Me.RaisePropertyChanged("Contact")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ContactId() As String
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
            Me.RaisePropertyChanged("ContactId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlSerializer reads this through its Specified naming convention, and the XmlIgnore
            ' attribute stops the flag from being serialized as its own element.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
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
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property IsPrimary() As System.Nullable(Of Boolean)
        Get
            ' Returns Nothing when no value was assigned or read. That state is separate from
            ' IsPrimarySpecified, so check both before relying on the result.
            Return Me.isPrimaryField
        End Get
        Set
            ' Assigning True here does not raise IsPrimarySpecified, and without that second step
            ' the value is dropped from outgoing XML. Example: IsPrimary = True alone writes no
            ' IsPrimary element, and adding IsPrimarySpecified = True writes it.
            Me.isPrimaryField = value
            Me.RaisePropertyChanged("IsPrimary")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPrimarySpecified() As Boolean
        Get
            Return Me.isPrimaryFieldSpecified
        End Get
        Set
            ' Raises its own notification under the flag's name, separate from the one raised for
            ' IsPrimary.
            Me.isPrimaryFieldSpecified = value
            Me.RaisePropertyChanged("IsPrimarySpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Opportunity() As Opportunity
        Get
            Return Me.opportunityField
        End Get
        Set
            Me.opportunityField = value
            Me.RaisePropertyChanged("Opportunity")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property OpportunityId() As String
        Get
            Return Me.opportunityIdField
        End Get
        Set
            Me.opportunityIdField = value
            Me.RaisePropertyChanged("OpportunityId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Role() As String
        Get
            ' Order 12 places the role just before SystemModstamp on the wire. Renumbering these
            ' changes the element sequence that XmlSerializer writes and expects on input.
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
            Me.RaisePropertyChanged("Role")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Order 13 is the highest in this type, so any element added should take Order 14 or
            ' above. XmlSerializer rejects a type where some public elements have Order and others
            ' lack it.
            Return Me.systemModstampField
        End Get
        Set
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
            ' Gated the same way as the other date flags: False by default, and set True by
            ' XmlSerializer when the element is read.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
