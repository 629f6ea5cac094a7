' Declares four XML-serializable data classes, each deriving from sObject, that map records in the
' urn:sobject.enterprise.soap.sforce.com namespace onto .NET properties. Each property keeps its
' value in a private backing field, and every setter passes the property's own name to
' RaisePropertyChanged, which is inherited from sObject. Most value-type members are Nullable and
' paired with an XmlIgnore'd Specified flag. XmlSerializer reads that flag to decide whether the
' element is written at all, so callers must set both the value and the flag before sending.
' Related records appear twice, as a nested object and as a separate Id string, and the classes
' never keep the two in step.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' XmlSerializer qualifies every element of this type with the namespace in XmlTypeAttribute, so
''' changing it stops the elements from matching the schema the other side expects.
''' DebuggerStepThrough makes step-into pass over these one-line accessors. Serializable lets binary
''' formatters copy all private fields, including the Specified flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class OpportunityStage
    Inherits sObject
    
    ''' <summary>
    ''' Holds the nested User record. It is independent of createdByIdField, so setting one leaves
    ''' the other unchanged, and both are sent if both are filled.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable so the object can distinguish "no date received" from a real date. Whether the
    ''' element is emitted still depends only on createdDateFieldSpecified.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Defaults to False. A new instance therefore sends no CreatedDate element until this flag is
    ''' set, even when createdDateField already holds a value.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Example: with this set to 40.0 and defaultProbabilityFieldSpecified left False, nothing is
    ''' written. With the flag True, the DefaultProbability element carries 40.
    ''' </summary>
    Private defaultProbabilityField As System.Nullable(Of Double)
    
    Private defaultProbabilityFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private forecastCategoryField As String
    
    Private forecastCategoryNameField As String
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private isClosedField As System.Nullable(Of Boolean)
    
    Private isClosedFieldSpecified As Boolean
    
    Private isWonField As System.Nullable(Of Boolean)
    
    Private isWonFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private masterLabelField As String
    
    ''' <summary>
    ''' Stored as Nullable(Of Integer) rather than Integer, so an unset sort position reads as
    ''' Nothing instead of 0 and cannot be confused with a real first position.
    ''' </summary>
    Private sortOrderField As System.Nullable(Of Integer)
    
    Private sortOrderFieldSpecified As Boolean
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order fixes the sequence of child elements, here 0 through 15. Once any serialized member of
    ''' a class has Order, XmlSerializer requires it on all of them, so an added property needs the
    ''' next number (16) rather than none. IsNullable makes a Nothing value produce an element
    ''' marked xsi:nil instead of omitting it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' The assignment is not checked or copied first, so whatever instance the caller
            ' passes is what later serialization reads.
            Me.createdByField = value
            ' The notification fires on every assignment, including one that stores the same value
            ' again, because the setter never compares the old and new values.
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of CreatedBy above. A caller that replaces the nested User must update this Id
    ''' itself if both are meant to agree.
    ''' </summary>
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
    ''' A Date with an unspecified Kind is written without a time-zone offset. UTC or local values
    ''' carry one, so the Kind of the assigned value affects what the receiver sees.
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
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with CreatedDate
    ''' purely by the Specified suffix, so renaming either member breaks the pairing, and the
    ''' element is then always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' XmlSerializer sets this to True for each CreatedDate element it reads. After
            ' deserialization, the flag therefore shows whether the element was present, not
            ' whether its value is non-Nothing.
            Me.createdDateFieldSpecified = value
            ' Raising a notification for the flag as well lets listeners notice when a value
            ' becomes eligible for sending, separately from the value change itself.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting DefaultProbability does not touch DefaultProbabilitySpecified. Assigning 40.0 alone
    ''' leaves the flag False, and the value is silently dropped from outgoing XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property DefaultProbability() As System.Nullable(Of Double)
        Get
            Return Me.defaultProbabilityField
        End Get
        Set
            ' A Nothing stored here while the flag is True is written as an xsi:nil element,
            ' because IsNullable is True on this property.
            Me.defaultProbabilityField = value
            Me.RaisePropertyChanged("DefaultProbability")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DefaultProbabilitySpecified() As Boolean
        Get
            Return Me.defaultProbabilityFieldSpecified
        End Get
        Set
            Me.defaultProbabilityFieldSpecified = value
            Me.RaisePropertyChanged("DefaultProbabilitySpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Strings have no Specified partner. Nothing becomes an xsi:nil element, while an empty string
    ''' becomes an empty element, so the two reach the receiver differently.
    ''' </summary>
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
    
    ''' <summary>
    ''' Accepts any text. Nothing in this class checks it against ForecastCategoryName or a list of
    ''' allowed values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ForecastCategory() As String
        Get
            Return Me.forecastCategoryField
        End Get
        Set
            Me.forecastCategoryField = value
            Me.RaisePropertyChanged("ForecastCategory")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept separately from ForecastCategory and written right after it (Order 6 after 5). Either
    ''' can be set without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property ForecastCategoryName() As String
        Get
            Return Me.forecastCategoryNameField
        End Get
        Set
            Me.forecastCategoryNameField = value
            Me.RaisePropertyChanged("ForecastCategoryName")
        End Set
    End Property
    
    ''' <summary>
    ''' Three states are possible: Nothing, True or False. With IsActiveSpecified True, a Nothing is
    ''' sent as xsi:nil rather than as False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' Leaving this False is how a caller avoids sending IsActive at all, for instance when only
    ''' other members of the record should change.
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
    
    ''' <summary>
    ''' The class does not relate IsClosed and IsWon. Any combination of the two is stored and sent
    ''' exactly as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property IsClosed() As System.Nullable(Of Boolean)
        Get
            Return Me.isClosedField
        End Get
        Set
            Me.isClosedField = value
            Me.RaisePropertyChanged("IsClosed")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other flags, this starts False on a new instance and is only raised by the caller
    ''' or by XmlSerializer when the element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsClosedSpecified() As Boolean
        Get
            Return Me.isClosedFieldSpecified
        End Get
        Set
            Me.isClosedFieldSpecified = value
            Me.RaisePropertyChanged("IsClosedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Written at Order 9, directly after IsClosed, whether or not IsClosed itself is specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property IsWon() As System.Nullable(Of Boolean)
        Get
            Return Me.isWonField
        End Get
        Set
            Me.isWonField = value
            Me.RaisePropertyChanged("IsWon")
        End Set
    End Property
    
    ''' <summary>
    ''' Pairs with IsWon by name only. A value in IsWon with this flag False is kept in memory but
    ''' never serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsWonSpecified() As Boolean
        Get
            Return Me.isWonFieldSpecified
        End Get
        Set
            Me.isWonFieldSpecified = value
            Me.RaisePropertyChanged("IsWonSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same split as CreatedBy: the nested User and LastModifiedById are stored separately and not
    ''' reconciled.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string with no format check. Any text, including an empty string, is accepted and
    ''' sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Sits between LastModifiedById and MasterLabel in element order. Moving Order numbers changes
    ''' the XML layout the receiver parses.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for a LastModifiedDate value to be written. Deserialization sets it only when
    ''' the element is present in the input.
    ''' </summary>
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
    ''' Like every String member here, a Nothing value is sent as xsi:nil because IsNullable is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            Me.masterLabelField = value
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: SortOrder = 3 with SortOrderSpecified True writes an element with text 3. With the
    ''' flag False, no element appears even though the value reads back as 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property SortOrder() As System.Nullable(Of Integer)
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
            Me.RaisePropertyChanged("SortOrder")
        End Set
    End Property
    
    ''' <summary>
    ''' Renaming SortOrder without renaming this flag would detach it, and SortOrder would then be
    ''' written on every serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortOrderSpecified() As Boolean
        Get
            Return Me.sortOrderFieldSpecified
        End Get
        Set
            Me.sortOrderFieldSpecified = value
            Me.RaisePropertyChanged("SortOrderSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The last element of the type at Order 15, so it follows all the others after any elements
    ''' contributed by sObject.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' The final Specified pair in this class. Every Nullable member above has one, while the
    ''' String and User members do not.
    ''' </summary>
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
''' Order numbering restarts at 0 here because it is counted per class. The same property name, such
''' as LastModifiedBy, carries different Order values in different classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class OpportunityShare
    Inherits sObject
    
    ''' <summary>
    ''' Deserialization fills this only when the element arrives. An absent element leaves it
    ''' Nothing and isDeletedFieldSpecified False.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds a nested Opportunity record, independent of opportunityIdField. Both may be filled, or
    ''' only one.
    ''' </summary>
    Private opportunityField As Opportunity
    
    Private opportunityAccessLevelField As String
    
    Private opportunityIdField As String
    
    Private rowCauseField As String
    
    Private userOrGroupIdField As String
    
    ''' <summary>
    ''' Nullable Boolean: Nothing, True and False are all distinct states, and only the Specified
    ''' flag decides whether any of them is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore is required: without it, the flag would itself be serialized as an element and
    ''' break the pairing convention.
    ''' </summary>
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
    ''' Comes second in this class (Order 1), unlike OpportunityStage, where LastModifiedBy is Order
    ''' 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    ''' The property shares its name with its type. XmlSerializer uses the property name for the
    ''' element, so renaming it changes the element name in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Opportunity() As Opportunity
        Get
            Return Me.opportunityField
        End Get
        Set
            Me.opportunityField = value
            Me.RaisePropertyChanged("Opportunity")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text. The class imposes no list of allowed access levels.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property OpportunityAccessLevel() As String
        Get
            Return Me.opportunityAccessLevelField
        End Get
        Set
            Me.opportunityAccessLevelField = value
            Me.RaisePropertyChanged("OpportunityAccessLevel")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property OpportunityId() As String
        Get
            Return Me.opportunityIdField
        End Get
        Set
            Me.opportunityIdField = value
            Me.RaisePropertyChanged("OpportunityId")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and sent as given. No Specified flag exists for it, so Nothing is sent as xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property RowCause() As String
        Get
            Return Me.rowCauseField
        End Get
        Set
            Me.rowCauseField = value
            Me.RaisePropertyChanged("RowCause")
        End Set
    End Property
    
    ''' <summary>
    ''' A single string field. Nothing in this class distinguishes a user Id from a group Id.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property UserOrGroupId() As String
        Get
            Return Me.userOrGroupIdField
        End Get
        Set
            Me.userOrGroupIdField = value
            Me.RaisePropertyChanged("UserOrGroupId")
        End Set
    End Property
End Class

''' <summary>
''' Holds a link between an Opportunity and an Account: AccountTo/AccountToId name one side and
''' Opportunity/OpportunityId the other. Role, IsPrimary and ReversePartnerId are stored alongside
''' as plain values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class OpportunityPartner
    Inherits sObject
    
    ''' <summary>
    ''' The nested Account comes first in element order (Order 0), ahead of the created-by members
    ''' that open the other classes.
    ''' </summary>
    Private accountToField As Account
    
    Private accountToIdField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Only a Specified flag of True lets IsPrimary be written. Setting IsPrimary = False alone
    ''' sends nothing, not False.
    ''' </summary>
    Private isPrimaryField As System.Nullable(Of Boolean)
    
    Private isPrimaryFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private opportunityField As Opportunity
    
    Private opportunityIdField As String
    
    ''' <summary>
    ''' Stored as an unvalidated string. The class does not check that it refers to another
    ''' OpportunityPartner.
    ''' </summary>
    Private reversePartnerIdField As String
    
    Private roleField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Follows the same setter pattern as the rest: store, then notify with the literal name
    ''' "AccountTo". That literal must be changed by hand if the property is renamed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AccountTo() As Account
        Get
            Return Me.accountToField
        End Get
        Set
            Me.accountToField = value
            Me.RaisePropertyChanged("AccountTo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AccountToId() As String
        Get
            Return Me.accountToIdField
        End Get
        Set
            Me.accountToIdField = value
            Me.RaisePropertyChanged("AccountToId")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Placed at Order 5 here but Order 0 in OpportunityShare, so element positions are per class
    ''' and cannot be copied between types.
    ''' </summary>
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
    ''' Nullable Boolean paired with IsPrimarySpecified below. Deserializing a record without this
    ''' element leaves it Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property IsPrimary() As System.Nullable(Of Boolean)
        Get
            Return Me.isPrimaryField
        End Get
        Set
            Me.isPrimaryField = value
            Me.RaisePropertyChanged("IsPrimary")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPrimarySpecified() As Boolean
        Get
            Return Me.isPrimaryFieldSpecified
        End Get
        Set
            Me.isPrimaryFieldSpecified = value
            Me.RaisePropertyChanged("IsPrimarySpecified")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Independent of the Opportunity property at Order 10. A caller must keep the two consistent
    ''' if both are filled.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property ReversePartnerId() As String
        Get
            Return Me.reversePartnerIdField
        End Get
        Set
            Me.reversePartnerIdField = value
            Me.RaisePropertyChanged("ReversePartnerId")
        End Set
    End Property
    
    ''' <summary>
    ''' Any string is accepted. An empty string is written as an empty element, while Nothing is
    ''' written as xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Role() As String
        Get
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
            Me.RaisePropertyChanged("Role")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
''' Holds a price entry tying a Pricebook2 and a Product2 together, each as a nested object plus an
''' Id string. It also carries a QueryResult for related line items and Nullable price and flag
''' members with Specified pairs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class PricebookEntry
    Inherits sObject
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' The only Name member in these four classes. It has no Specified flag because it is a
    ''' reference type.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' Holds related line items as one QueryResult object rather than an array. Nothing means no
    ''' such element was read or will be sent as xsi:nil.
    ''' </summary>
    Private opportunityLineItemsField As QueryResult
    
    ''' <summary>
    ''' Separate from pricebook2IdField. Replacing the nested object does not update the Id string.
    ''' </summary>
    Private pricebook2Field As Pricebook2
    
    Private pricebook2IdField As String
    
    Private product2Field As Product2
    
    Private product2IdField As String
    
    Private productCodeField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as Double, a binary floating-point type, so decimal amounts are kept as the nearest
    ''' representable value.
    ''' </summary>
    Private unitPriceField As System.Nullable(Of Double)
    
    ''' <summary>
    ''' Starts False. A UnitPrice assigned without also setting this flag is left out of outgoing
    ''' XML.
    ''' </summary>
    Private unitPriceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of unitPriceField. The class does not check that a UnitPrice is present or
    ''' absent based on this value.
    ''' </summary>
    Private useStandardPriceField As System.Nullable(Of Boolean)
    
    Private useStandardPriceFieldSpecified As Boolean
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable applies here too: a Nothing QueryResult becomes an xsi:nil element, not an
    ''' omitted one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property OpportunityLineItems() As QueryResult
        Get
            Return Me.opportunityLineItemsField
        End Get
        Set
            Me.opportunityLineItemsField = value
            Me.RaisePropertyChanged("OpportunityLineItems")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Pricebook2() As Pricebook2
        Get
            Return Me.pricebook2Field
        End Get
        Set
            Me.pricebook2Field = value
            Me.RaisePropertyChanged("Pricebook2")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Pricebook2Id() As String
        Get
            Return Me.pricebook2IdField
        End Get
        Set
            Me.pricebook2IdField = value
            Me.RaisePropertyChanged("Pricebook2Id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Product2() As Product2
        Get
            Return Me.product2Field
        End Get
        Set
            Me.product2Field = value
            Me.RaisePropertyChanged("Product2")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Product2Id() As String
        Get
            Return Me.product2IdField
        End Get
        Set
            Me.product2IdField = value
            Me.RaisePropertyChanged("Product2Id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property ProductCode() As String
        Get
            Return Me.productCodeField
        End Get
        Set
            Me.productCodeField = value
            Me.RaisePropertyChanged("ProductCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    
    ''' <summary>
    ''' Example: UnitPrice = 12.5 with UnitPriceSpecified True writes 12.5. With the flag False, the
    ''' element is missing, and the receiver sees no price at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property UnitPrice() As System.Nullable(Of Double)
        Get
            Return Me.unitPriceField
        End Get
        Set
            Me.unitPriceField = value
            Me.RaisePropertyChanged("UnitPrice")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UnitPriceSpecified() As Boolean
        Get
            Return Me.unitPriceFieldSpecified
        End Get
        Set
            Me.unitPriceFieldSpecified = value
            Me.RaisePropertyChanged("UnitPriceSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of PricebookEntry at Order 17. A new member would take Order 18.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property UseStandardPrice() As System.Nullable(Of Boolean)
        Get
            Return Me.useStandardPriceField
        End Get
        Set
            Me.useStandardPriceField = value
            Me.RaisePropertyChanged("UseStandardPrice")
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by XmlSerializer whenever a UseStandardPrice element is read, even one marked
    ''' xsi:nil, in which case UseStandardPrice itself stays Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseStandardPriceSpecified() As Boolean
        Get
            Return Me.useStandardPriceFieldSpecified
        End Get
        Set
            Me.useStandardPriceFieldSpecified = value
            Me.RaisePropertyChanged("UseStandardPriceSpecified")
        End Set
    End Property
End Class
