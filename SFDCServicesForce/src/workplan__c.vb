
' Holds one workplan__c record for the Salesforce enterprise SOAP API as a subclass of sObject,
' which XmlSerializer writes to and reads from elements in the
' urn:sobject.enterprise.soap.sforce.com namespace. Each private field backs one public property.
' Every setter stores its value and then calls the inherited RaisePropertyChanged with that
' property's name. Value-type fields are paired with a Boolean flag, and the serializer writes
' such an element only while its ...Specified property is True, so callers must set both the value
' and the flag. The Order numbers 0 to 55 fix the element sequence, and the four properties marked
' with DataType date are written without a time part.
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class workplan__c
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Each backing field is named after its property with a lowercase first letter and a Field
    ''' suffix. In this class the property setter is the only code that writes it, so code that
    ''' assigns the field directly raises no change notification.
    ''' </summary>
    Private appleID__cField As String
    
    ''' <summary>
    ''' Fields typed as QueryResult hold a nested object rather than a scalar and have no Specified
    ''' partner. Whether they appear in the XML depends only on the IsNullable setting of their
    ''' property.
    ''' </summary>
    Private attachedContentDocumentsField As SFDCService.sForce.QueryResult
    
    Private attachmentsField As SFDCService.sForce.QueryResult
    
    ''' <summary>
    ''' The Nullable value and its Specified flag never update each other. If 2.5 is assigned here
    ''' while the flag stays False, nothing for this field is serialized at all.
    ''' </summary>
    Private bufferTime__cField As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' A Boolean field starts as False, so on a new instance every Specified flag is off and no
    ''' value-type field is sent until code turns its flag on.
    ''' </summary>
    Private bufferTime__cFieldSpecified As Boolean
    
    Private combinedAttachmentsField As SFDCService.sForce.QueryResult
    
    ''' <summary>
    ''' A Nullable(Of Boolean) can be Nothing, True or False. Together with its flag this gives four
    ''' outcomes when written: the element is omitted, written as nil, written as true, or written
    ''' as false.
    ''' </summary>
    Private configFlg__cField As Global.System.Nullable(Of Boolean)
    
    Private configFlg__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' CreatedBy and CreatedById are stored apart. Assigning the User object does not fill in the
    ''' Id string, and assigning the Id does not fill in the User, so code that needs both must
    ''' assign both.
    ''' </summary>
    Private createdByField As SFDCService.sForce.User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Date properties without a date DataType, like CreatedDate, carry a full date and time when
    ''' written. This differs from the four day fields further down.
    ''' </summary>
    Private createdDateField As Global.System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' String fields such as this one have no Specified partner. Because their properties set
    ''' IsNullable to true, a value of Nothing is written as an element marked nil rather than being
    ''' left out.
    ''' </summary>
    Private entryKind__cField As String
    
    Private entrySheetsFlg__cField As Global.System.Nullable(Of Boolean)
    
    Private entrySheetsFlg__cFieldSpecified As Boolean
    
    Private fRE__cField As Global.System.Nullable(Of Boolean)
    
    Private fRE__cFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As SFDCService.sForce.QueryResult
    
    Private iMPACTCheckFlg__cField As Global.System.Nullable(Of Boolean)
    
    Private iMPACTCheckFlg__cFieldSpecified As Boolean
    
    Private iMPACTEntryFlg__cField As Global.System.Nullable(Of Boolean)
    
    Private iMPACTEntryFlg__cFieldSpecified As Boolean
    
    Private isDeletedField As Global.System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' LastModifiedBy and LastModifiedById follow the same rule as the Created pair: the object and
    ''' the Id string are independent, and neither setter touches the other.
    ''' </summary>
    Private lastModifiedByField As SFDCService.sForce.User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As Global.System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private mDM__cField As Global.System.Nullable(Of Boolean)
    
    Private mDM__cFieldSpecified As Boolean
    
    Private mPCNO__cField As String
    
    Private nameField As String
    
    Private notesField As SFDCService.sForce.QueryResult
    
    Private notesAndAttachmentsField As SFDCService.sForce.QueryResult
    
    Private oSVerUp__cField As Global.System.Nullable(Of Boolean)
    
    Private oSVerUp__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Owner is typed as Name, not User as CreatedBy and LastModifiedBy are. OwnerId is kept
    ''' separately from it, in the same way as the other Id pairs.
    ''' </summary>
    Private ownerField As SFDCService.sForce.Name
    
    Private ownerIdField As String
    
    Private processInstancesField As SFDCService.sForce.QueryResult
    
    Private processStepsField As SFDCService.sForce.QueryResult
    
    ''' <summary>
    ''' RecordType and RecordTypeId form another pair of an object and its Id string that the class
    ''' never keeps in step.
    ''' </summary>
    Private recordTypeField As SFDCService.sForce.RecordType
    
    Private recordTypeIdField As String
    
    ''' <summary>
    ''' SystemModstamp is a full timestamp with its own flag, and it is written only while that flag
    ''' is True, like every other Nullable field here.
    ''' </summary>
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' UserRecordAccess is a plain object reference with no flag. Leaving it as Nothing produces a
    ''' nil element because of IsNullable on its property.
    ''' </summary>
    Private userRecordAccessField As SFDCService.sForce.UserRecordAccess
    
    ''' <summary>
    ''' Counts such as this one are stored as Double. A whole count of 3 reads back as 3.0, and
    ''' fractional values are accepted because nothing here rounds or checks them.
    ''' </summary>
    Private workedCnt__cField As Global.System.Nullable(Of Double)
    
    Private workedCnt__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' The day fields from here on have properties marked with DataType date. A Date that holds
    ''' 15:30 is written with only its day, and when the XML is read back its time is midnight.
    ''' </summary>
    Private auEntryDay__cField As Global.System.Nullable(Of Date)
    
    Private auEntryDay__cFieldSpecified As Boolean
    
    Private confirmCnt__cField As Global.System.Nullable(Of Double)
    
    Private confirmCnt__cFieldSpecified As Boolean
    
    Private deliveredCnt__cField As Global.System.Nullable(Of Double)
    
    Private deliveredCnt__cFieldSpecified As Boolean
    
    Private deliveredDay__cField As Global.System.Nullable(Of Date)
    
    Private deliveredDay__cFieldSpecified As Boolean
    
    Private earlyCnt__cField As Global.System.Nullable(Of Double)
    
    Private earlyCnt__cFieldSpecified As Boolean
    
    Private irregular__cField As Global.System.Nullable(Of Double)
    
    Private irregular__cFieldSpecified As Boolean
    
    Private lot__cField As Global.System.Nullable(Of Double)
    
    Private lot__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Text fields from here to type__c have no length or content checks in this class. Whatever
    ''' string is assigned is stored and serialized as it is.
    ''' </summary>
    Private memo__cField As String
    
    Private mobileInfo__cField As String
    
    Private package__cField As String
    
    Private planno__cField As String
    
    Private rentalFlg__cField As Global.System.Nullable(Of Boolean)
    
    Private rentalFlg__cFieldSpecified As Boolean
    
    Private rentalopt__cField As String
    
    Private shippingDay__cField As Global.System.Nullable(Of Date)
    
    Private shippingDay__cFieldSpecified As Boolean
    
    Private status__cField As String
    
    Private stockDay__cField As Global.System.Nullable(Of Date)
    
    Private stockDay__cFieldSpecified As Boolean
    
    Private tacttime__cField As Global.System.Nullable(Of Double)
    
    Private tacttime__cFieldSpecified As Boolean
    
    Private type__cField As String
    
    Private workbase__cField As String
    
    Private workingday__cField As Global.System.Nullable(Of Double)
    
    Private workingday__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' The two __r fields are typed as QueryResult, like Notes and Attachments, and like those
    ''' fields they have no Specified flag.
    ''' </summary>
    Private workplanRK1__rField As SFDCService.sForce.QueryResult
    
    Private workplanRK2__rField As SFDCService.sForce.QueryResult
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AppleID__c() As String
        Get
            ' The getter returns the stored field with no default applied, so a property that was
            ' never assigned reads back as Nothing.
            Return Me.appleID__cField
        End Get
        Set
            ' XmlSerializer fills each property through its setter when it reads a response, so
            ' RaisePropertyChanged also fires during deserialization, once for each element
            ' present.
            Me.appleID__cField = value
            ' This string must match the property name exactly, including case and the __c suffix,
            ' because it is the name passed to listeners. If the property is renamed and the
            ' string is not, listeners keep hearing the old name.
            Me.RaisePropertyChanged("AppleID__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AttachedContentDocuments() As SFDCService.sForce.QueryResult
        Get
            ' The getter hands back the same QueryResult reference that is stored, so a change
            ' made through the returned object is visible through this record without calling the
            ' setter.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            ' The setter compares nothing, so the notification is raised on every assignment, even
            ' when the new reference is the same object.
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property Attachments() As SFDCService.sForce.QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property BufferTime__c() As Global.System.Nullable(Of Double)
        Get
            ' The getter returns the stored number even while BufferTime__cSpecified is False. A
            ' value can therefore be read locally even though it will not be sent.
            Return Me.bufferTime__cField
        End Get
        Set
            ' Assigning here leaves BufferTime__cSpecified unchanged. After BufferTime__c = 2.5 on
            ' a new record, the field is still omitted until the flag is set to True.
            Me.bufferTime__cField = value
            Me.RaisePropertyChanged("BufferTime__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BufferTime__cSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag itself out of the XML. XmlSerializer still finds it by its
            ' name, which is the value property's name plus Specified, and uses it to decide
            ' whether BufferTime__c is written.
            Return Me.bufferTime__cFieldSpecified
        End Get
        Set
            ' When a response is read, the serializer sets this flag to True for each
            ' BufferTime__c element it finds. A False flag after a read means the element was
            ' absent.
            Me.bufferTime__cFieldSpecified = value
            ' The flag raises its own notification, separate from the value's. Setting the value
            ' and then the flag produces two events in that order.
            Me.RaisePropertyChanged("BufferTime__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CombinedAttachments() As SFDCService.sForce.QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ConfigFlg__c() As Global.System.Nullable(Of Boolean)
        Get
            ' Order 5 places ConfigFlg__c directly after CombinedAttachments. Once any property of
            ' a class uses Order, XmlSerializer requires it on every serialized property, so a new
            ' property must also be given a number.
            Return Me.configFlg__cField
        End Get
        Set
            Me.configFlg__cField = value
            Me.RaisePropertyChanged("ConfigFlg__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ConfigFlg__cSpecified() As Boolean
        Get
            ' A True flag with ConfigFlg__c set to Nothing sends an explicit nil. A False flag
            ' sends nothing for this field at all.
            Return Me.configFlg__cFieldSpecified
        End Get
        Set
            Me.configFlg__cFieldSpecified = value
            Me.RaisePropertyChanged("ConfigFlg__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CreatedBy() As SFDCService.sForce.User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property CreatedDate() As Global.System.Nullable(Of Date)
        Get
            ' Without a date DataType, this value is written as a full date and time, so its time
            ' of day survives the round trip.
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property EntryKind__c() As String
        Get
            ' An empty string and Nothing give different XML: an empty string becomes an empty
            ' element, while Nothing becomes an element marked nil.
            Return Me.entryKind__cField
        End Get
        Set
            Me.entryKind__cField = value
            Me.RaisePropertyChanged("EntryKind__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property EntrySheetsFlg__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.entrySheetsFlg__cField
        End Get
        Set
            Me.entrySheetsFlg__cField = value
            Me.RaisePropertyChanged("EntrySheetsFlg__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EntrySheetsFlg__cSpecified() As Boolean
        Get
            Return Me.entrySheetsFlg__cFieldSpecified
        End Get
        Set
            Me.entrySheetsFlg__cFieldSpecified = value
            Me.RaisePropertyChanged("EntrySheetsFlg__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property FRE__c() As Global.System.Nullable(Of Boolean)
        Get
            ' FRE__c sits at Order 11. Its position comes from ordinal sorting of the names, not
            ' from any grouping by meaning.
            Return Me.fRE__cField
        End Get
        Set
            Me.fRE__cField = value
            Me.RaisePropertyChanged("FRE__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FRE__cSpecified() As Boolean
        Get
            Return Me.fRE__cFieldSpecified
        End Get
        Set
            Me.fRE__cFieldSpecified = value
            Me.RaisePropertyChanged("FRE__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property FeedSubscriptionsForEntity() As SFDCService.sForce.QueryResult
        Get
            ' FeedSubscriptionsForEntity shares the QueryResult type with the other related lists.
            ' Like them, it is returned and stored by reference.
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property IMPACTCheckFlg__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.iMPACTCheckFlg__cField
        End Get
        Set
            Me.iMPACTCheckFlg__cField = value
            Me.RaisePropertyChanged("IMPACTCheckFlg__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IMPACTCheckFlg__cSpecified() As Boolean
        Get
            Return Me.iMPACTCheckFlg__cFieldSpecified
        End Get
        Set
            Me.iMPACTCheckFlg__cFieldSpecified = value
            Me.RaisePropertyChanged("IMPACTCheckFlg__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property IMPACTEntryFlg__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.iMPACTEntryFlg__cField
        End Get
        Set
            Me.iMPACTEntryFlg__cField = value
            Me.RaisePropertyChanged("IMPACTEntryFlg__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IMPACTEntryFlg__cSpecified() As Boolean
        Get
            Return Me.iMPACTEntryFlg__cFieldSpecified
        End Get
        Set
            Me.iMPACTEntryFlg__cFieldSpecified = value
            Me.RaisePropertyChanged("IMPACTEntryFlg__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property IsDeleted() As Global.System.Nullable(Of Boolean)
        Get
            ' When a response omits IsDeleted, both the value and its flag stay at their defaults,
            ' so Nothing here means the element was absent rather than False.
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property LastModifiedBy() As SFDCService.sForce.User
        Get
            ' Assigning LastModifiedBy leaves LastModifiedById unchanged, so the two can disagree
            ' if only one of them is set.
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property MDM__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.mDM__cField
        End Get
        Set
            Me.mDM__cField = value
            Me.RaisePropertyChanged("MDM__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MDM__cSpecified() As Boolean
        Get
            Return Me.mDM__cFieldSpecified
        End Get
        Set
            Me.mDM__cFieldSpecified = value
            Me.RaisePropertyChanged("MDM__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property MPCNO__c() As String
        Get
            ' MPCNO__c is a plain string with no flag, so it is always written, either with its
            ' text or as nil.
            Return Me.mPCNO__cField
        End Get
        Set
            Me.mPCNO__cField = value
            Me.RaisePropertyChanged("MPCNO__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property Name() As String
        Get
            ' Name is stored and notified under the exact text Name, like the other properties,
            ' with no trimming or checks.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property Notes() As SFDCService.sForce.QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property NotesAndAttachments() As SFDCService.sForce.QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property OSVerUp__c() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.oSVerUp__cField
        End Get
        Set
            Me.oSVerUp__cField = value
            Me.RaisePropertyChanged("OSVerUp__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OSVerUp__cSpecified() As Boolean
        Get
            Return Me.oSVerUp__cFieldSpecified
        End Get
        Set
            Me.oSVerUp__cFieldSpecified = value
            Me.RaisePropertyChanged("OSVerUp__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property Owner() As SFDCService.sForce.Name
        Get
            ' The returned Owner is the stored Name reference itself, and changes made through it
            ' are not reported by RaisePropertyChanged.
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property ProcessInstances() As SFDCService.sForce.QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property ProcessSteps() As SFDCService.sForce.QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property RecordType() As SFDCService.sForce.RecordType
        Get
            Return Me.recordTypeField
        End Get
        Set
            Me.recordTypeField = value
            Me.RaisePropertyChanged("RecordType")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property RecordTypeId() As String
        Get
            ' RecordTypeId is held as an unchecked string, so any text assigned is sent as it is.
            Return Me.recordTypeIdField
        End Get
        Set
            Me.recordTypeIdField = value
            Me.RaisePropertyChanged("RecordTypeId")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
        Get
            ' SystemModstamp is read and written as a full timestamp, paired with
            ' SystemModstampSpecified like the other Date fields that carry a time.
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property UserRecordAccess() As SFDCService.sForce.UserRecordAccess
        Get
            ' UserRecordAccess has no Specified flag, so it always takes part in serialization, as
            ' nil when it is unset.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property WorkedCnt__c() As Global.System.Nullable(Of Double)
        Get
            ' WorkedCnt__c has Order 33 and is the last capitalized name. Ordinal sorting puts
            ' every capital letter before every lowercase one, so the lowercase fields that follow
            ' take Orders 34 to 55.
            Return Me.workedCnt__cField
        End Get
        Set
            Me.workedCnt__cField = value
            Me.RaisePropertyChanged("WorkedCnt__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WorkedCnt__cSpecified() As Boolean
        Get
            Return Me.workedCnt__cFieldSpecified
        End Get
        Set
            Me.workedCnt__cFieldSpecified = value
            Me.RaisePropertyChanged("WorkedCnt__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=34)>  _
    Public Property auEntryDay__c() As Global.System.Nullable(Of Date)
        Get
            ' auEntryDay__c has Order 34 and is the first lowercase name. Its Specified property
            ' keeps the same lowercase start, which the serializer needs in order to pair the two
            ' names.
            Return Me.auEntryDay__cField
        End Get
        Set
            ' The date DataType on this property drops the time part when the value is written.
            ' Code comparing it with a full timestamp after a round trip will see a midnight time.
            Me.auEntryDay__cField = value
            Me.RaisePropertyChanged("auEntryDay__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property auEntryDay__cSpecified() As Boolean
        Get
            ' This flag decides whether auEntryDay__c is written, in the same way as every other
            ' Specified flag in this class.
            Return Me.auEntryDay__cFieldSpecified
        End Get
        Set
            Me.auEntryDay__cFieldSpecified = value
            Me.RaisePropertyChanged("auEntryDay__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property confirmCnt__c() As Global.System.Nullable(Of Double)
        Get
            ' confirmCnt__c is a Double count with its own flag. Assigning 0 is a real value and
            ' is still sent only while confirmCnt__cSpecified is True.
            Return Me.confirmCnt__cField
        End Get
        Set
            Me.confirmCnt__cField = value
            Me.RaisePropertyChanged("confirmCnt__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property confirmCnt__cSpecified() As Boolean
        Get
            Return Me.confirmCnt__cFieldSpecified
        End Get
        Set
            Me.confirmCnt__cFieldSpecified = value
            Me.RaisePropertyChanged("confirmCnt__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property deliveredCnt__c() As Global.System.Nullable(Of Double)
        Get
            Return Me.deliveredCnt__cField
        End Get
        Set
            Me.deliveredCnt__cField = value
            Me.RaisePropertyChanged("deliveredCnt__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property deliveredCnt__cSpecified() As Boolean
        Get
            Return Me.deliveredCnt__cFieldSpecified
        End Get
        Set
            Me.deliveredCnt__cFieldSpecified = value
            Me.RaisePropertyChanged("deliveredCnt__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=37)>  _
    Public Property deliveredDay__c() As Global.System.Nullable(Of Date)
        Get
            ' deliveredDay__c is another date-only field, so only its day is kept when it is
            ' written.
            Return Me.deliveredDay__cField
        End Get
        Set
            Me.deliveredDay__cField = value
            Me.RaisePropertyChanged("deliveredDay__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property deliveredDay__cSpecified() As Boolean
        Get
            Return Me.deliveredDay__cFieldSpecified
        End Get
        Set
            Me.deliveredDay__cFieldSpecified = value
            Me.RaisePropertyChanged("deliveredDay__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property earlyCnt__c() As Global.System.Nullable(Of Double)
        Get
            ' earlyCnt__c follows the Double-and-flag pattern, and the setter puts no range limit
            ' on the stored value.
            Return Me.earlyCnt__cField
        End Get
        Set
            Me.earlyCnt__cField = value
            Me.RaisePropertyChanged("earlyCnt__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property earlyCnt__cSpecified() As Boolean
        Get
            Return Me.earlyCnt__cFieldSpecified
        End Get
        Set
            Me.earlyCnt__cFieldSpecified = value
            Me.RaisePropertyChanged("earlyCnt__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property irregular__c() As Global.System.Nullable(Of Double)
        Get
            ' irregular__c is stored as a Double despite having no Cnt in its name, so it behaves
            ' exactly like the count fields.
            Return Me.irregular__cField
        End Get
        Set
            Me.irregular__cField = value
            Me.RaisePropertyChanged("irregular__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property irregular__cSpecified() As Boolean
        Get
            Return Me.irregular__cFieldSpecified
        End Get
        Set
            Me.irregular__cFieldSpecified = value
            Me.RaisePropertyChanged("irregular__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property lot__c() As Global.System.Nullable(Of Double)
        Get
            ' lot__c is also a Double with a flag. A whole lot number assigned here reads back as
            ' a Double value.
            Return Me.lot__cField
        End Get
        Set
            Me.lot__cField = value
            Me.RaisePropertyChanged("lot__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lot__cSpecified() As Boolean
        Get
            Return Me.lot__cFieldSpecified
        End Get
        Set
            Me.lot__cFieldSpecified = value
            Me.RaisePropertyChanged("lot__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property memo__c() As String
        Get
            ' memo__c is stored as given, so multi-line or very long text passes through
            ' unchanged.
            Return Me.memo__cField
        End Get
        Set
            Me.memo__cField = value
            Me.RaisePropertyChanged("memo__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property mobileInfo__c() As String
        Get
            ' mobileInfo__c is a free-text field with no flag, written as nil while it is unset.
            Return Me.mobileInfo__cField
        End Get
        Set
            Me.mobileInfo__cField = value
            Me.RaisePropertyChanged("mobileInfo__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property package__c() As String
        Get
            ' package__c is a string with no flag, so it is always included in the output, holding
            ' text or nil.
            Return Me.package__cField
        End Get
        Set
            Me.package__cField = value
            Me.RaisePropertyChanged("package__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property planno__c() As String
        Get
            ' planno__c is kept as a string, so leading zeros or letters in the number are
            ' preserved as they are.
            Return Me.planno__cField
        End Get
        Set
            Me.planno__cField = value
            Me.RaisePropertyChanged("planno__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property rentalFlg__c() As Global.System.Nullable(Of Boolean)
        Get
            ' rentalFlg__c can be True, False or Nothing, and it is sent only while
            ' rentalFlg__cSpecified is True.
            Return Me.rentalFlg__cField
        End Get
        Set
            Me.rentalFlg__cField = value
            Me.RaisePropertyChanged("rentalFlg__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property rentalFlg__cSpecified() As Boolean
        Get
            Return Me.rentalFlg__cFieldSpecified
        End Get
        Set
            Me.rentalFlg__cFieldSpecified = value
            Me.RaisePropertyChanged("rentalFlg__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property rentalopt__c() As String
        Get
            ' rentalopt__c is plain text, and this class does not link it to rentalFlg__c in any
            ' way.
            Return Me.rentalopt__cField
        End Get
        Set
            Me.rentalopt__cField = value
            Me.RaisePropertyChanged("rentalopt__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=47)>  _
    Public Property shippingDay__c() As Global.System.Nullable(Of Date)
        Get
            ' shippingDay__c has the date DataType, so it is written as a day with no time.
            Return Me.shippingDay__cField
        End Get
        Set
            Me.shippingDay__cField = value
            Me.RaisePropertyChanged("shippingDay__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property shippingDay__cSpecified() As Boolean
        Get
            Return Me.shippingDay__cFieldSpecified
        End Get
        Set
            Me.shippingDay__cFieldSpecified = value
            Me.RaisePropertyChanged("shippingDay__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property status__c() As String
        Get
            ' status__c accepts any string. Nothing here limits it to a fixed set of values.
            Return Me.status__cField
        End Get
        Set
            Me.status__cField = value
            Me.RaisePropertyChanged("status__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=49)>  _
    Public Property stockDay__c() As Global.System.Nullable(Of Date)
        Get
            ' stockDay__c is the last of the four date-only fields and pairs with
            ' stockDay__cSpecified.
            Return Me.stockDay__cField
        End Get
        Set
            Me.stockDay__cField = value
            Me.RaisePropertyChanged("stockDay__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property stockDay__cSpecified() As Boolean
        Get
            Return Me.stockDay__cFieldSpecified
        End Get
        Set
            Me.stockDay__cFieldSpecified = value
            Me.RaisePropertyChanged("stockDay__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property tacttime__c() As Global.System.Nullable(Of Double)
        Get
            ' tacttime__c is a Double with a flag, so a fractional value such as 1.5 is stored and
            ' sent unchanged.
            Return Me.tacttime__cField
        End Get
        Set
            Me.tacttime__cField = value
            Me.RaisePropertyChanged("tacttime__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tacttime__cSpecified() As Boolean
        Get
            Return Me.tacttime__cFieldSpecified
        End Get
        Set
            Me.tacttime__cFieldSpecified = value
            Me.RaisePropertyChanged("tacttime__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property type__c() As String
        Get
            ' type__c is plain text with no flag and no validation of its value.
            Return Me.type__cField
        End Get
        Set
            Me.type__cField = value
            Me.RaisePropertyChanged("type__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property workbase__c() As String
        Get
            ' workbase__c is a string that is written on every send, holding text or nil.
            Return Me.workbase__cField
        End Get
        Set
            Me.workbase__cField = value
            Me.RaisePropertyChanged("workbase__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
    Public Property workingday__c() As Global.System.Nullable(Of Double)
        Get
            ' workingday__c is stored as a Double, so part-day values such as 0.5 are kept.
            Return Me.workingday__cField
        End Get
        Set
            Me.workingday__cField = value
            Me.RaisePropertyChanged("workingday__c")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property workingday__cSpecified() As Boolean
        Get
            ' If this flag is left False, workingday__c is missing from the output even when it
            ' holds a value.
            Return Me.workingday__cFieldSpecified
        End Get
        Set
            Me.workingday__cFieldSpecified = value
            Me.RaisePropertyChanged("workingday__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
    Public Property workplanRK1__r() As SFDCService.sForce.QueryResult
        Get
            ' workplanRK1__r has Order 54 and is returned by reference like the other QueryResult
            ' properties.
            Return Me.workplanRK1__rField
        End Get
        Set
            Me.workplanRK1__rField = value
            Me.RaisePropertyChanged("workplanRK1__r")
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
    Public Property workplanRK2__r() As SFDCService.sForce.QueryResult
        Get
            ' workplanRK2__r has the last Order, 55. A property added after it would take 56,
            ' while one inserted earlier would force every later number to shift.
            Return Me.workplanRK2__rField
        End Get
        Set
            Me.workplanRK2__rField = value
            ' The notification is raised after the new reference is stored, so listeners that read
            ' the property in their handler see the new value.
            Me.RaisePropertyChanged("workplanRK2__r")
        End Set
    End Property
End Class
