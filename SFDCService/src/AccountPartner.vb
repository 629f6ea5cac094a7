' Models a partner link from one Account to another, optionally tied to an Opportunity, with a
' role, a primary marker and the identifier of the matching reverse link. It is a passive
' serializable record on the sObject base, mapped by XmlSerializer to the shared namespace.
' AccountFrom and AccountTo each have a separate Id string, and none of the four is updated when
' another changes, so direction and consistency are left to the caller. Nullable Boolean and date
' values travel with Specified flags that decide whether they appear in outgoing XML.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class AccountPartner
    Inherits sObject
    
    ''' <summary>
    ''' Source side of the link; swapping it with accountToField reverses the direction, and nothing
    ''' here stops both from naming the same account.
    ''' </summary>
    Private accountFromField As Account
    
    Private accountFromIdField As String
    
    ''' <summary>
    ''' Target side; it shares the Account type with accountFromField, so only the member name tells
    ''' the two ends apart in XML.
    ''' </summary>
    Private accountToField As Account
    
    Private accountToIdField As String
    
    ''' <summary>
    ''' Typed User, matching AccountContactRole.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nullable Boolean that is sent only when isPrimaryFieldSpecified is True.
    ''' </summary>
    Private isPrimaryField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Defaults to False, so a primary marker assigned without this flag never reaches outgoing
    ''' XML.
    ''' </summary>
    Private isPrimaryFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional third party to the link; leaving it Nothing still emits a nil Opportunity element
    ''' because of IsNullable on the property.
    ''' </summary>
    Private opportunityField As Opportunity
    
    Private opportunityIdField As String
    
    ''' <summary>
    ''' Only a string; this class has no object reference to the reverse link, and nothing here
    ''' checks that it points back.
    ''' </summary>
    Private reversePartnerIdField As String
    
    ''' <summary>
    ''' Stored verbatim with no check against a list of roles.
    ''' </summary>
    Private roleField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Setting this does not update AccountFromId; a caller that changes the source account has to
    ''' change both if both are sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AccountFrom() As Account
        Get
            Return Me.accountFromField
        End Get
        Set
            Me.accountFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AccountFromId() As String
        Get
            Return Me.accountFromIdField
        End Get
        Set
            Me.accountFromIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Counterpart to AccountFrom; the same independence from its Id property holds here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AccountTo() As Account
        Get
            Return Me.accountToField
        End Get
        Set
            Me.accountToField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string; it is never derived from AccountTo.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AccountToId() As String
        Get
            Return Me.accountToIdField
        End Get
        Set
            Me.accountToIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sent only when IsDeletedSpecified is True; Nothing with the flag set produces a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: IsPrimary = False with IsPrimarySpecified = True writes false, which differs from
    ''' leaving the flag False, where the element is missing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsPrimary() As System.Nullable(Of Boolean)
        Get
            Return Me.isPrimaryField
        End Get
        Set
            Me.isPrimaryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by XmlSerializer when an IsPrimary element is read, so it marks whether the
    ''' input carried a value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPrimarySpecified() As Boolean
        Get
            Return Me.isPrimaryFieldSpecified
        End Get
        Set
            Me.isPrimaryFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning an Opportunity leaves OpportunityId unchanged; both are written when set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Opportunity() As Opportunity
        Get
            Return Me.opportunityField
        End Get
        Set
            Me.opportunityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OpportunityId() As String
        Get
            Return Me.opportunityIdField
        End Get
        Set
            Me.opportunityIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any string is stored, including Nothing, which is sent as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ReversePartnerId() As String
        Get
            Return Me.reversePartnerIdField
        End Get
        Set
            Me.reversePartnerIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No validation; the value is passed through as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Role() As String
        Get
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for SystemModstamp to appear in outgoing XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class
