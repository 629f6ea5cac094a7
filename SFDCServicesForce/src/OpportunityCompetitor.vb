' Holds one record that ties a competitor name and its descriptive text fields to an opportunity,
' shaped for XmlSerializer and derived from sObject. Each public property wraps one private field,
' and each setter stores the value and then calls the inherited RaisePropertyChanged with the
' property's own name. Elements are written and read in the sequence set by Order 0 through 12.
' The date and Boolean values also carry Specified flags that decide whether their elements appear
' at all. Assigning a value never sets its flag, so a caller building a record to send must set
' both.
Imports System.Xml.Serialization
Imports System.ComponentModel



''' <summary>
''' XmlType places this type's elements in the namespace named here, and XmlSerializer binds
''' incoming elements only when their namespace matches. Serializable lets runtime serialization
''' copy the private fields, and DebuggerStepThrough makes the debugger skip these accessors when
''' stepping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class OpportunityCompetitor
    Inherits sObject
    
    Private competitorNameField As String
    
    ''' <summary>
    ''' The related User and createdByIdField are stored independently and nothing here keeps them
    ''' consistent, so one may be filled while the other is Nothing.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable, so a missing timestamp can be held as Nothing, but createdDateFieldSpecified
    ''' decides whether the element is written, not this value.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False, so a newly constructed object leaves CreatedDate out of the XML until
    ''' CreatedDateSpecified is set to True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds one of three states, Nothing, False or True, and is paired with
    ''' isDeletedFieldSpecified in the same way as the date fields.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private opportunityField As Opportunity
    
    Private opportunityIdField As String
    
    Private strengthsField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private weaknessesField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CompetitorName() As String
        Get
            Return Me.competitorNameField
        End Get
        Set
            Me.competitorNameField = value
            ' Called on every assignment, even when the value is unchanged. The name is a plain
            ' string that the compiler does not check, so renaming the property means editing this
            ' literal as well.
            Me.RaisePropertyChanged("CompetitorName")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlSerializer finds this property through the Specified naming convention and uses
            ' it to decide whether the CreatedDate element is emitted. XmlIgnore keeps the flag
            ' itself from becoming an element.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' During deserialization XmlSerializer sets this to True when it finds a CreatedDate
            ' element, so a record that is read and written back keeps the element. Example: the
            ' flag True with CreatedDate Nothing writes an element marked xsi:nil, while the flag
            ' False writes nothing.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            ' With IsDeletedSpecified False the element is omitted even if this holds True.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Opportunity() As Opportunity
        Get
            ' Opportunity and opportunityIdField are independent, so setting one does not fill or
            ' clear the other.
            Return Me.opportunityField
        End Get
        Set
            Me.opportunityField = value
            Me.RaisePropertyChanged("Opportunity")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Strengths() As String
        Get
            ' Free text held exactly as assigned. Because IsNullable is set, Nothing is written as
            ' an xsi:nil element rather than being omitted.
            Return Me.strengthsField
        End Get
        Set
            Me.strengthsField = value
            Me.RaisePropertyChanged("Strengths")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Uses the same Specified pairing as the other dates, so a value set here is sent only
            ' once SystemModstampSpecified is also True.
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
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Weaknesses() As String
        Get
            ' Order 12 is the last position in this type, so a new element needs a higher Order.
            ' XmlSerializer rejects a type whose public elements mix ordered and unordered
            ' members.
            Return Me.weaknessesField
        End Get
        Set
            Me.weaknessesField = value
            Me.RaisePropertyChanged("Weaknesses")
        End Set
    End Property
End Class
