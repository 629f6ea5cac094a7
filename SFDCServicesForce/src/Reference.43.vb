' Defines three serializable data classes for opportunity line items, opportunity history
' snapshots and per-field opportunity history. Each class inherits sObject and maps to XML types
' in the enterprise SOAP namespace, so the XmlSerializer reads and writes them as ordered child
' elements. Each value-typed member is a Nullable paired with a Boolean ...Specified flag, which
' decides whether its element is written at all. Each setter stores the value and then passes the
' property's own name to the inherited RaisePropertyChanged. The classes hold no logic between
' fields, so callers must fill related values and flags themselves.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Line item record whose elements are written in the Order numbered 0 through 23. Because the
''' members use Order, any new serialized property must also be given a unique Order, or the
''' XmlSerializer rejects the type when it builds its mapping. DebuggerStepThrough makes the
''' debugger step over these accessors, and DesignerCategory("code") makes the file open as code
''' rather than in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpportunityLineItem
    Inherits sObject
    
    ''' <summary>
    ''' Holds the related User object, while createdByIdField holds its Id string. The two are
    ''' stored and serialized separately, so setting one never fills in or checks the other.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable date that works as a pair with createdDateFieldSpecified. The date alone does not
    ''' cause an element to be written.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer's naming convention links this flag to CreatedDate. When it is False the
    ''' CreatedDate element is left out entirely. When it is True the element is written, and after
    ''' a read it is True whenever the element was present.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private listPriceField As System.Nullable(Of Double)
    
    Private listPriceFieldSpecified As Boolean
    
    Private nameField As String
    
    Private opportunityField As Opportunity
    
    Private opportunityIdField As String
    
    Private pricebookEntryField As PricebookEntry
    
    Private pricebookEntryIdField As String
    
    Private product2Field As Product2
    
    Private product2IdField As String
    
    Private productCodeField As String
    
    Private quantityField As System.Nullable(Of Double)
    
    Private quantityFieldSpecified As Boolean
    
    Private serviceDateField As System.Nullable(Of Date)
    
    Private serviceDateFieldSpecified As Boolean
    
    Private sortOrderField As System.Nullable(Of Integer)
    
    Private sortOrderFieldSpecified As Boolean
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private totalPriceField As System.Nullable(Of Double)
    
    Private totalPriceFieldSpecified As Boolean
    
    Private unitPriceField As System.Nullable(Of Double)
    
    Private unitPriceFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing value go out as an empty element with xsi:nil="true" rather
    ''' than being dropped. Reference-typed members such as this one have no Specified flag, so
    ''' leaving them Nothing still produces an element on every write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            ' The string must match the property name exactly, because renaming the property does
            ' not update this literal. The call runs on every set, even when the new value equals
            ' the old one.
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
    ''' Example: with CreatedDate = Nothing and CreatedDateSpecified = True, a nil CreatedDate
    ''' element is written. With a real date and CreatedDateSpecified = False, nothing is written.
    ''' Callers that want the date sent must set both properties.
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
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it because its
    ''' name is the member name plus "Specified".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Only the flag changes here, and CreatedDate keeps whatever value it had.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    ''' Three-state value: True, False, or Nothing. Nothing is written as a nil element only when
    ''' IsDeletedSpecified is True.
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
    ''' Same object/Id pairing as CreatedBy, at Order 5 with its Id following at Order 6.
    ''' </summary>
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
    
    ''' <summary>
    ''' Date and time value with no DataType override, so it is written in the serializer's default
    ''' dateTime form.
    ''' </summary>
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
    
    ''' <summary>
    ''' The prices and quantity are stored independently, and this class computes none of them from
    ''' the others. For example, Quantity 2 and UnitPrice 5 leave TotalPrice unchanged until a
    ''' caller sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ListPrice() As System.Nullable(Of Double)
        Get
            Return Me.listPriceField
        End Get
        Set
            ' Setting a price here leaves ListPriceSpecified as it was. A value set without the
            ' flag is never sent.
            Me.listPriceField = value
            Me.RaisePropertyChanged("ListPrice")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ListPriceSpecified() As Boolean
        Get
            Return Me.listPriceFieldSpecified
        End Get
        Set
            Me.listPriceFieldSpecified = value
            Me.RaisePropertyChanged("ListPriceSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string at Order 9. A Nothing value is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' Nested Opportunity object, serialized as a child element with its own members inside. It is
    ''' independent of OpportunityId at Order 11.
    ''' </summary>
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
    
    ''' <summary>
    ''' Nested PricebookEntry paired with PricebookEntryId at Order 13. Neither setter consults the
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property PricebookEntry() As PricebookEntry
        Get
            Return Me.pricebookEntryField
        End Get
        Set
            Me.pricebookEntryField = value
            Me.RaisePropertyChanged("PricebookEntry")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property PricebookEntryId() As String
        Get
            Return Me.pricebookEntryIdField
        End Get
        Set
            Me.pricebookEntryIdField = value
            Me.RaisePropertyChanged("PricebookEntryId")
        End Set
    End Property
    
    ''' <summary>
    ''' Nested Product2 object paired with Product2Id at Order 15, with the same independent storage
    ''' as the other object/Id pairs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Product2() As Product2
        Get
            Return Me.product2Field
        End Get
        Set
            Me.product2Field = value
            Me.RaisePropertyChanged("Product2")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property Product2Id() As String
        Get
            Return Me.product2IdField
        End Get
        Set
            Me.product2IdField = value
            Me.RaisePropertyChanged("Product2Id")
        End Set
    End Property
    
    ''' <summary>
    ''' String at Order 16. It is stored as given and not derived from Product2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property ProductCode() As String
        Get
            Return Me.productCodeField
        End Get
        Set
            Me.productCodeField = value
            Me.RaisePropertyChanged("ProductCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Double-valued quantity, so fractional amounts such as 1.5 can be held. It is sent only when
    ''' QuantitySpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Quantity() As System.Nullable(Of Double)
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
            Me.RaisePropertyChanged("Quantity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property QuantitySpecified() As Boolean
        Get
            Return Me.quantityFieldSpecified
        End Get
        Set
            Me.quantityFieldSpecified = value
            Me.RaisePropertyChanged("QuantitySpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType:="date" writes only the calendar date. A value of noon on some day is sent as that
    ''' day alone, and on read the time part comes back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=18)>  _
    Public Property ServiceDate() As System.Nullable(Of Date)
        Get
            Return Me.serviceDateField
        End Get
        Set
            Me.serviceDateField = value
            Me.RaisePropertyChanged("ServiceDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether ServiceDate is emitted, on the same rules as the other Specified flags.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ServiceDateSpecified() As Boolean
        Get
            Return Me.serviceDateFieldSpecified
        End Get
        Set
            Me.serviceDateFieldSpecified = value
            Me.RaisePropertyChanged("ServiceDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer position value. Nothing together with SortOrderSpecified = True writes a nil
    ''' element, and False omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property SortOrder() As System.Nullable(Of Integer)
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
            Me.RaisePropertyChanged("SortOrder")
        End Set
    End Property
    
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
    ''' Full date-time value, unlike ServiceDate. It is written only when SystemModstampSpecified is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    ''' Independent of Quantity and UnitPrice, so a caller that sets several prices must keep them
    ''' consistent and set each Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property TotalPrice() As System.Nullable(Of Double)
        Get
            Return Me.totalPriceField
        End Get
        Set
            Me.totalPriceField = value
            Me.RaisePropertyChanged("TotalPrice")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalPriceSpecified() As Boolean
        Get
            Return Me.totalPriceFieldSpecified
        End Get
        Set
            Me.totalPriceFieldSpecified = value
            Me.RaisePropertyChanged("TotalPriceSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' UnitPrice and its UnitPriceSpecified flag follow the same value/flag pattern as ListPrice.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    ''' Last element at Order 23. A new serialized member added after it would need Order 24 to keep
    ''' the sequence unique.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
End Class

''' <summary>
''' History record with Order numbered 0 through 12. Order numbering is per class, so these numbers
''' do not interact with those of OpportunityLineItem.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpportunityHistory
    Inherits sObject
    
    ''' <summary>
    ''' Pairs with amountFieldSpecified. Both must be set for an amount to be written.
    ''' </summary>
    Private amountField As System.Nullable(Of Double)
    
    Private amountFieldSpecified As Boolean
    
    Private closeDateField As System.Nullable(Of Date)
    
    Private closeDateFieldSpecified As Boolean
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private expectedRevenueField As System.Nullable(Of Double)
    
    Private expectedRevenueFieldSpecified As Boolean
    
    Private forecastCategoryField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private opportunityField As Opportunity
    
    Private opportunityIdField As String
    
    Private probabilityField As System.Nullable(Of Double)
    
    Private probabilityFieldSpecified As Boolean
    
    Private stageNameField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order restarts at 0 in this class. Amount is the first child element of an
    ''' OpportunityHistory.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Amount() As System.Nullable(Of Double)
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            ' Raised even when the new value equals the old one. No equality check is made.
            Me.RaisePropertyChanged("Amount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AmountSpecified() As Boolean
        Get
            Return Me.amountFieldSpecified
        End Get
        Set
            Me.amountFieldSpecified = value
            Me.RaisePropertyChanged("AmountSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only element like ServiceDate, so any time of day is lost when the value is serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=1)>  _
    Public Property CloseDate() As System.Nullable(Of Date)
        Get
            Return Me.closeDateField
        End Get
        Set
            Me.closeDateField = value
            Me.RaisePropertyChanged("CloseDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CloseDateSpecified() As Boolean
        Get
            Return Me.closeDateFieldSpecified
        End Get
        Set
            Me.closeDateFieldSpecified = value
            Me.RaisePropertyChanged("CloseDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' User-typed here, unlike the Name-typed CreatedBy in OpportunityFieldHistory. Code moving
    ''' values between the two classes cannot assign one to the other directly.
    ''' </summary>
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
    ''' Stored as given. Nothing here derives it from Amount or Probability.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ExpectedRevenue() As System.Nullable(Of Double)
        Get
            Return Me.expectedRevenueField
        End Get
        Set
            Me.expectedRevenueField = value
            Me.RaisePropertyChanged("ExpectedRevenue")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpectedRevenueSpecified() As Boolean
        Get
            Return Me.expectedRevenueFieldSpecified
        End Get
        Set
            Me.expectedRevenueFieldSpecified = value
            Me.RaisePropertyChanged("ExpectedRevenueSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Free string with no validation against any fixed set of values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property ForecastCategory() As String
        Get
            Return Me.forecastCategoryField
        End Get
        Set
            Me.forecastCategoryField = value
            Me.RaisePropertyChanged("ForecastCategory")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' Governs IsDeleted emission on the same rules as in OpportunityLineItem.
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
    ''' Nested Opportunity object at Order 8, separate from OpportunityId at Order 9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Opportunity() As Opportunity
        Get
            Return Me.opportunityField
        End Get
        Set
            Me.opportunityField = value
            Me.RaisePropertyChanged("Opportunity")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Plain double with no range check, so callers must supply values in whatever scale the
    ''' service expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Probability() As System.Nullable(Of Double)
        Get
            Return Me.probabilityField
        End Get
        Set
            Me.probabilityField = value
            Me.RaisePropertyChanged("Probability")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProbabilitySpecified() As Boolean
        Get
            Return Me.probabilityFieldSpecified
        End Get
        Set
            Me.probabilityFieldSpecified = value
            Me.RaisePropertyChanged("ProbabilitySpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' String stored without validation and written as nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property StageName() As String
        Get
            Return Me.stageNameField
        End Get
        Set
            Me.stageNameField = value
            Me.RaisePropertyChanged("StageName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' Final member of this class. A False value leaves SystemModstamp out of the written record.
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
''' Per-field change record with Order numbered 0 through 8. Listing the class attributes in a
''' different sequence than the other classes has no effect on serialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class OpportunityFieldHistory
    Inherits sObject
    
    ''' <summary>
    ''' Typed as Name rather than User, so the CreatedBy element maps to the Name XML type.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Declared as Object, so the serializer records the runtime type with xsi:type on write and
    ''' uses that attribute to choose the type on read.
    ''' </summary>
    Private newValueField As Object
    
    ''' <summary>
    ''' Same Object handling as newValueField. Old and new values may hold different runtime types.
    ''' </summary>
    Private oldValueField As Object
    
    Private opportunityField As Opportunity
    
    Private opportunityIdField As String
    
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
    ''' Whatever object is assigned decides the xsi:type that is written. A type the serializer has
    ''' not been told about fails when the object is serialized, not when it is assigned.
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
    
    ''' <summary>
    ''' Mirrors NewValue at Order 6. Nothing is written as a nil element.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' Last element of the field history record, at Order 8. It is stored independently of the
    ''' Opportunity object at Order 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property OpportunityId() As String
        Get
            Return Me.opportunityIdField
        End Get
        Set
            Me.opportunityIdField = value
            Me.RaisePropertyChanged("OpportunityId")
        End Set
    End Property
End Class
