' Defines four record classes that XmlSerializer reads from and writes to SOAP messages in the
' urn:sobject.enterprise.soap.sforce.com namespace: an email service address, a domain-to-site
' pairing, a domain, and a document-to-parent map. Each class inherits sObject and keeps one
' private backing field per property. Every setter stores the value and then calls the inherited
' RaisePropertyChanged with the property's name. Elements are written and read in the sequence set
' by each property's Order value. Each nullable value-type property is paired with an XmlIgnore'd
' Specified flag that decides whether its element is emitted, and object-valued properties such as
' CreatedBy are stored apart from ID strings such as CreatedById.
Option Strict On
Option Explicit On


Namespace sForce
    
    ''' <summary>
    ''' XmlType places the class in the enterprise sObject namespace so its elements match the SOAP
    ''' schema. Serializable allows runtime serialization, DebuggerStepThrough makes the debugger
    ''' step over these accessors, and DesignerCategory("code") makes the IDE open the class in code
    ''' view rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class EmailServicesAddress
        Inherits sObject
        
        ''' <summary>
        ''' AuthorizedSenders is kept as one opaque string; the class does no splitting or
        ''' validation of its content, so any format rules rest with the caller and the service.
        ''' </summary>
        Private authorizedSendersField As String
        
        ''' <summary>
        ''' CreatedBy holds a nested User record and CreatedById holds an ID string; the two fields
        ''' are independent, so assigning one never updates or checks the other.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Dates and Booleans use Nullable so that Nothing can mean "no value". Each such field has
        ''' a companion Specified Boolean that controls whether the element is serialized at all.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Defaults to False, so a CreatedDate assigned in code is left out of outgoing XML until
        ''' CreatedDateSpecified is also set to True. When XmlSerializer reads a CreatedDate
        ''' element, it sets this flag to True.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' EmailDomainName and LocalPart are stored as separate strings; the class never joins them
        ''' into one address or checks that they fit together.
        ''' </summary>
        Private emailDomainNameField As String
        
        ''' <summary>
        ''' functionField holds the related EmailServicesFunction record, while functionIdField
        ''' holds only an ID string; both are written as separate elements and are not kept in step.
        ''' </summary>
        Private functionField As EmailServicesFunction
        
        Private functionIdField As String
        
        Private isActiveField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Follows the same rule as the created-date flag: assigning IsActive = True sends nothing
        ''' while this flag stays False.
        ''' </summary>
        Private isActiveFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private localPartField As String
        
        ''' <summary>
        ''' RunAsUserId is only stored and serialized; nothing in the class checks that it refers to
        ''' an existing record.
        ''' </summary>
        Private runAsUserIdField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AuthorizedSenders() As String
            Get
                ' Getters return the backing field directly, with no lazy loading or defaulting,
                ' so any value not received from the service or set in code reads as Nothing.
                Return Me.authorizedSendersField
            End Get
            Set
                ' Every setter in these classes assigns the field before calling
                ' RaisePropertyChanged. A handler that reads the property back during the
                ' notification therefore sees the new value; swapping the two lines would show it
                ' the old one.
                Me.authorizedSendersField = value
                ' The literal names the changed property and is not checked by the compiler, so
                ' renaming the property requires editing this string by hand.
                Me.RaisePropertyChanged("AuthorizedSenders")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CreatedBy() As User
            Get
                ' Order values in this class run from 0 through 13 with no gaps. XmlSerializer
                ' writes and expects elements in that sequence, and once any member uses Order,
                ' every serialized member must have one. A new property therefore needs its own
                ' Order value, and later numbers may need shifting.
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
                ' Returns the stored Nullable(Of Date). HasValue is False both when the element
                ' was absent and when it arrived as xsi:nil, because IsNullable maps nil to
                ' Nothing.
                Return Me.createdDateField
            End Get
            Set
                ' Assigning a date does not touch createdDateFieldSpecified. If the date is
                ' cleared to Nothing while the flag stays True, the serializer writes an xsi:nil
                ' element because IsNullable is set.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag from becoming an element of its own; XmlSerializer
                ' instead uses the CreatedDateSpecified naming pattern to decide on CreatedDate.
                ' With the flag False the element is omitted. With it True and the value Nothing,
                ' a nil element is written. With it True and a date set, the date is written.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
                ' Changing the flag raises its own notification, separate from the one raised for
                ' CreatedDate itself.
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property EmailDomainName() As String
            Get
                Return Me.emailDomainNameField
            End Get
            Set
                Me.emailDomainNameField = value
                Me.RaisePropertyChanged("EmailDomainName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property [Function]() As EmailServicesFunction
            Get
                Return Me.functionField
            End Get
            Set
                Me.functionField = value
                ' The property is declared as [Function] because Function is a Visual Basic
                ' keyword. The brackets only escape the name, so both the notification name and
                ' the default XML element name are the plain word Function.
                Me.RaisePropertyChanged("Function")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property FunctionId() As String
            Get
                Return Me.functionIdField
            End Get
            Set
                Me.functionIdField = value
                Me.RaisePropertyChanged("FunctionId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property IsActive() As System.Nullable(Of Boolean)
            Get
                ' Three states are possible: True, False or Nothing. Callers reading
                ' IsActive.Value must check HasValue first, since Value throws
                ' InvalidOperationException when nothing is stored.
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
                Me.RaisePropertyChanged("IsActive")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' Setting LastModifiedDate changes only this object; nothing here updates
                ' LastModifiedBy or LastModifiedById alongside it, and LastModifiedDateSpecified
                ' still has to be True for the date to be sent.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property LocalPart() As String
            Get
                Return Me.localPartField
            End Get
            Set
                Me.localPartField = value
                Me.RaisePropertyChanged("LocalPart")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property RunAsUserId() As String
            Get
                Return Me.runAsUserIdField
            End Get
            Set
                Me.runAsUserIdField = value
                Me.RaisePropertyChanged("RunAsUserId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                ' SystemModstamp uses the same value-plus-Specified pairing as the other dates, so
                ' its flag must be True for a locally set value to appear in outgoing XML.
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class DomainSite
        Inherits sObject
        
        ''' <summary>
        ''' DomainSite holds one Domain and one Site, each both as a nested object and as an ID
        ''' string, plus PathPrefix and audit values. Its Order values run from 0 through 11.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' domainField and domainIdField are stored separately; assigning a Domain object does not
        ''' fill DomainId, nor does setting DomainId load or clear the object.
        ''' </summary>
        Private domainField As Domain
        
        Private domainIdField As String
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' PathPrefix is stored exactly as given, with no trimming or normalization of slashes or
        ''' case.
        ''' </summary>
        Private pathPrefixField As String
        
        ''' <summary>
        ''' siteField and siteIdField are independent in the same way as the domain pair, and each
        ''' is written as its own element.
        ''' </summary>
        Private siteField As Site
        
        Private siteIdField As String
        
        ''' <summary>
        ''' This timestamp and its Specified flag follow the same pattern as in the other classes:
        ''' the value alone is not emitted while the flag is False.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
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
        Public Property Domain() As Domain
            Get
                Return Me.domainField
            End Get
            Set
                Me.domainField = value
                Me.RaisePropertyChanged("Domain")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property DomainId() As String
            Get
                Return Me.domainIdField
            End Get
            Set
                Me.domainIdField = value
                Me.RaisePropertyChanged("DomainId")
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
        Public Property PathPrefix() As String
            Get
                Return Me.pathPrefixField
            End Get
            Set
                Me.pathPrefixField = value
                Me.RaisePropertyChanged("PathPrefix")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property Site() As Site
            Get
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
                Me.RaisePropertyChanged("Site")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set
                Me.siteIdField = value
                Me.RaisePropertyChanged("SiteId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class Domain
        Inherits sObject
        
        ''' <summary>
        ''' Domain carries audit values, a domain name string, a domain type string and a nested
        ''' DomainSites result. Its Order values run from 0 through 9.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs Domain1. The element-name argument on that property maps it to the XML element
        ''' Domain, so the name on the wire differs from the name in code.
        ''' </summary>
        Private domain1Field As String
        
        ''' <summary>
        ''' DomainSites is typed as a QueryResult rather than an array or list, so any related
        ''' records it carries are reached through that QueryResult object.
        ''' </summary>
        Private domainSitesField As QueryResult
        
        Private domainTypeField As String
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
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
        <System.Xml.Serialization.XmlElementAttribute("Domain", IsNullable:=true, Order:=3)>  _
        Public Property Domain1() As String
            Get
                ' Serialization always uses the element name Domain given in the attribute.
                ' Renaming the Domain1 property leaves the XML unchanged, while editing that
                ' string changes it.
                Return Me.domain1Field
            End Get
            Set
                Me.domain1Field = value
                ' The notification uses the code name Domain1, not the XML element name Domain, so
                ' listeners and the serializer see different names for the same value.
                Me.RaisePropertyChanged("Domain1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property DomainSites() As QueryResult
            Get
                Return Me.domainSitesField
            End Get
            Set
                Me.domainSitesField = value
                Me.RaisePropertyChanged("DomainSites")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property DomainType() As String
            Get
                ' DomainType is free text rather than an enumeration, so any string the service
                ' returns is accepted as-is without mapping.
                Return Me.domainTypeField
            End Get
            Set
                Me.domainTypeField = value
                Me.RaisePropertyChanged("DomainType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class DocumentAttachmentMap
        Inherits sObject
        
        ''' <summary>
        ''' DocumentAttachmentMap pairs a DocumentId with a ParentId and a DocumentSequence number.
        ''' It has creation audit values only, with no last-modified or SystemModstamp members. Its
        ''' Order values run from 0 through 5.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private documentIdField As String
        
        ''' <summary>
        ''' DocumentSequence follows the same Specified rule as the dates. For example,
        ''' DocumentSequence = 2 with DocumentSequenceSpecified left False sends no sequence
        ''' element, and setting the flag to True sends 2.
        ''' </summary>
        Private documentSequenceField As System.Nullable(Of Integer)
        
        Private documentSequenceFieldSpecified As Boolean
        
        Private parentIdField As String
        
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
        Public Property DocumentId() As String
            Get
                Return Me.documentIdField
            End Get
            Set
                Me.documentIdField = value
                Me.RaisePropertyChanged("DocumentId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property DocumentSequence() As System.Nullable(Of Integer)
            Get
                ' The getter and setter make no range check, so zero, negative or duplicate
                ' sequence numbers are stored and serialized unchanged.
                Return Me.documentSequenceField
            End Get
            Set
                Me.documentSequenceField = value
                Me.RaisePropertyChanged("DocumentSequence")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentSequenceSpecified() As Boolean
            Get
                ' Reads True after deserialization only if the incoming XML contained a
                ' DocumentSequence element; otherwise it keeps its default of False.
                Return Me.documentSequenceFieldSpecified
            End Get
            Set
                Me.documentSequenceFieldSpecified = value
                Me.RaisePropertyChanged("DocumentSequenceSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                ' ParentId is stored as given; the class does not check that it or DocumentId is
                ' non-empty or refers to an existing record.
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
    
End Namespace
