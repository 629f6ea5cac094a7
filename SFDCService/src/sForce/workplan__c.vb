Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' SerializableAttribute permits runtime serialization of instances, and DebuggerStepThrough
    ''' makes the debugger step over these accessors. XmlType gives the type the urn namespace, so
    ''' serializers match it by that namespace and the class name; changing either string changes
    ''' how the type is identified in XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class workplan__c
        Inherits sObject
        
        ''' <summary>
        ''' Backing field for AppleID__c. Like the other String fields, it has no Specified partner.
        ''' Because its property is marked IsNullable, a Nothing here is still written, as an
        ''' element with xsi:nil="true", rather than being left out.
        ''' </summary>
        Private appleID__cField As String
        
        ''' <summary>
        ''' Holds whatever QueryResult object is assigned to AttachedContentDocuments. Nothing in
        ''' this class creates or fills it, so it stays Nothing until a caller or the deserializer
        ''' sets it.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        ''' <summary>
        ''' Nullable Double behind BufferTime__c. Its value alone does not decide whether the
        ''' element is written; bufferTime__cFieldSpecified does.
        ''' </summary>
        Private bufferTime__cField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Starts False, as every Specified flag does, so a newly constructed record omits
        ''' BufferTime__c from its XML until a caller sets this flag. XmlSerializer sets the flag to
        ''' True itself when it reads a BufferTime__c element.
        ''' </summary>
        Private bufferTime__cFieldSpecified As Boolean
        
        Private combinedAttachmentsField As QueryResult
        
        Private configFlg__cField As System.Nullable(Of Boolean)
        
        Private configFlg__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a User object, while createdByIdField below holds a separate String. Neither
        ''' setter touches the other field, so updating one can leave the pair describing different
        ''' users.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Nullable Date whose property has no DataType, so it is written as xs:dateTime with the
        ''' time kept. This differs from the four day fields near the end of the class, which use
        ''' DataType date.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain String with no Specified partner. An empty string and Nothing serialize
        ''' differently: the first as an empty element, the second as an xsi:nil element.
        ''' </summary>
        Private entryKind__cField As String
        
        Private entrySheetsFlg__cField As System.Nullable(Of Boolean)
        
        Private entrySheetsFlg__cFieldSpecified As Boolean
        
        Private fRE__cField As System.Nullable(Of Boolean)
        
        Private fRE__cFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private iMPACTCheckFlg__cField As System.Nullable(Of Boolean)
        
        Private iMPACTCheckFlg__cFieldSpecified As Boolean
        
        Private iMPACTEntryFlg__cField As System.Nullable(Of Boolean)
        
        Private iMPACTEntryFlg__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each Boolean flag here is Nullable(Of Boolean), giving three in-memory states: True,
        ''' False and Nothing. The Specified partner adds a fourth outcome on the wire, leaving the
        ''' element out altogether.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private mDM__cField As System.Nullable(Of Boolean)
        
        Private mDM__cFieldSpecified As Boolean
        
        Private mPCNO__cField As String
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        Private oSVerUp__cField As System.Nullable(Of Boolean)
        
        Private oSVerUp__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed as Name, whereas the CreatedBy and LastModifiedBy links are typed as User.
        ''' ownerIdField below is stored independently of it.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private recordTypeField As RecordType
        
        Private recordTypeIdField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' This count, like confirmCnt, deliveredCnt and earlyCnt, is held as Nullable Double
        ''' rather than Integer. Fractional values therefore pass through, and nothing in this class
        ''' rounds or validates them.
        ''' </summary>
        Private workedCnt__cField As System.Nullable(Of Double)
        
        Private workedCnt__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' One of four Nullable Date fields, with deliveredDay, shippingDay and stockDay, whose
        ''' properties carry DataType date. For these, only the calendar day is written to XML.
        ''' </summary>
        Private auEntryDay__cField As System.Nullable(Of Date)
        
        Private auEntryDay__cFieldSpecified As Boolean
        
        Private confirmCnt__cField As System.Nullable(Of Double)
        
        Private confirmCnt__cFieldSpecified As Boolean
        
        Private deliveredCnt__cField As System.Nullable(Of Double)
        
        Private deliveredCnt__cFieldSpecified As Boolean
        
        Private deliveredDay__cField As System.Nullable(Of Date)
        
        Private deliveredDay__cFieldSpecified As Boolean
        
        Private earlyCnt__cField As System.Nullable(Of Double)
        
        Private earlyCnt__cFieldSpecified As Boolean
        
        Private irregular__cField As System.Nullable(Of Double)
        
        Private irregular__cFieldSpecified As Boolean
        
        Private lot__cField As System.Nullable(Of Double)
        
        Private lot__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' The lowercase-initial property names in this group become element names verbatim,
        ''' because no ElementName is given. XML names are case-sensitive, so renaming memo__c to
        ''' Memo__c would stop incoming memo__c elements from binding to it.
        ''' </summary>
        Private memo__cField As String
        
        Private mobileInfo__cField As String
        
        Private package__cField As String
        
        Private planno__cField As String
        
        Private rentalFlg__cField As System.Nullable(Of Boolean)
        
        Private rentalFlg__cFieldSpecified As Boolean
        
        Private rentalopt__cField As String
        
        Private shippingDay__cField As System.Nullable(Of Date)
        
        Private shippingDay__cFieldSpecified As Boolean
        
        Private status__cField As String
        
        Private stockDay__cField As System.Nullable(Of Date)
        
        Private stockDay__cFieldSpecified As Boolean
        
        Private tacttime__cField As System.Nullable(Of Double)
        
        Private tacttime__cFieldSpecified As Boolean
        
        Private type__cField As String
        
        Private workbase__cField As String
        
        Private workingday__cField As System.Nullable(Of Double)
        
        Private workingday__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' The two workplanRK fields hold QueryResult objects exactly as assigned. This class
        ''' neither reads them nor combines them with any other field.
        ''' </summary>
        Private workplanRK1__rField As QueryResult
        
        Private workplanRK2__rField As QueryResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AppleID__c() As String
            Get
                ' Returns the field as stored. Reading has no side effects and raises no
                ' notification; only the setter below does.
                Return Me.appleID__cField
            End Get
            Set
                ' Stores the value first and notifies second. A listener reacting to the
                ' AppleID__c notification therefore already sees the new value when it reads the
                ' property back.
                Me.appleID__cField = value
                ' The name is a string literal, and nothing ties it to the property at compile
                ' time, so renaming the property means renaming this literal too. No comparison
                ' with the old value is made, so assigning the same value again still raises the
                ' notification.
                Me.RaisePropertyChanged("AppleID__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' Returns the stored QueryResult reference itself. Changes a caller makes through
                ' that reference alter this record's content without passing through the setter,
                ' and so without any change notification.
                Return Me.attachedContentDocumentsField
            End Get
            Set
                Me.attachedContentDocumentsField = value
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Attachments() As QueryResult
            Get
                ' Order 2 places the Attachments element after AttachedContentDocuments and before
                ' BufferTime__c. Inserting a new serialized property in the middle means
                ' renumbering the properties that follow.
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
                Me.RaisePropertyChanged("Attachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property BufferTime__c() As System.Nullable(Of Double)
            Get
                ' Returns Nothing when no value was assigned or when a nil element was read.
                ' Reading .Value on that result throws InvalidOperationException, so callers
                ' should test HasValue first.
                Return Me.bufferTime__cField
            End Get
            Set
                Me.bufferTime__cField = value
                Me.RaisePropertyChanged("BufferTime__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BufferTime__cSpecified() As Boolean
            Get
                ' XmlSerializer consults this flag before writing BufferTime__c: False skips the
                ' element entirely, and True writes it, as xsi:nil when the value is Nothing.
                ' Example: value 1.5 with the flag False sends nothing, while value Nothing with
                ' the flag True sends a nil element.
                Return Me.bufferTime__cFieldSpecified
            End Get
            Set
                ' Raises its own notification under the name with the Specified suffix, separate
                ' from the one BufferTime__c's setter raises. A caller that sets both the value
                ' and the flag therefore triggers two notifications.
                Me.bufferTime__cFieldSpecified = value
                Me.RaisePropertyChanged("BufferTime__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CombinedAttachments() As QueryResult
            Get
                Return Me.combinedAttachmentsField
            End Get
            Set
                ' Assigning Nothing clears the reference. Because the element is IsNullable, the
                ' next serialization then writes CombinedAttachments as xsi:nil rather than
                ' dropping it.
                Me.combinedAttachmentsField = value
                Me.RaisePropertyChanged("CombinedAttachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property ConfigFlg__c() As System.Nullable(Of Boolean)
            Get
                ' A result of Nothing is not the same as False. A caller that folds Nothing into
                ' False with GetValueOrDefault loses the difference between never set and
                ' explicitly cleared.
                Return Me.configFlg__cField
            End Get
            Set
                Me.configFlg__cField = value
                Me.RaisePropertyChanged("ConfigFlg__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ConfigFlg__cSpecified() As Boolean
            Get
                Return Me.configFlg__cFieldSpecified
            End Get
            Set
                Me.configFlg__cFieldSpecified = value
                Me.RaisePropertyChanged("ConfigFlg__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property CreatedBy() As User
            Get
                ' May be Nothing even when CreatedById holds a value, since the two are filled
                ' independently. Code that needs the creator's identity should check which of the
                ' two is present.
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property CreatedById() As String
            Get
                Return Me.createdByIdField
            End Get
            Set
                ' Changing the Id does not clear or replace CreatedBy. After this assignment, the
                ' two can name different users until CreatedBy is also set.
                Me.createdByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property EntryKind__c() As String
            Get
                Return Me.entryKind__cField
            End Get
            Set
                Me.entryKind__cField = value
                Me.RaisePropertyChanged("EntryKind__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property EntrySheetsFlg__c() As System.Nullable(Of Boolean)
            Get
                Return Me.entrySheetsFlg__cField
            End Get
            Set
                Me.entrySheetsFlg__cField = value
                Me.RaisePropertyChanged("EntrySheetsFlg__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property FRE__c() As System.Nullable(Of Boolean)
            Get
                ' The element name is FRE__c exactly as the property is spelled, capitals
                ' included. The backing field's lowercase spelling has no effect on XML, because
                ' XmlSerializer ignores private fields.
                Return Me.fRE__cField
            End Get
            Set
                Me.fRE__cField = value
                Me.RaisePropertyChanged("FRE__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property FeedSubscriptionsForEntity() As QueryResult
            Get
                Return Me.feedSubscriptionsForEntityField
            End Get
            Set
                Me.feedSubscriptionsForEntityField = value
                Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property IMPACTCheckFlg__c() As System.Nullable(Of Boolean)
            Get
                ' IMPACTCheckFlg__c and IMPACTEntryFlg__c are independent nullable flags. Setting
                ' one has no effect on the other or on either Specified flag.
                Return Me.iMPACTCheckFlg__cField
            End Get
            Set
                Me.iMPACTCheckFlg__cField = value
                Me.RaisePropertyChanged("IMPACTCheckFlg__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property IMPACTEntryFlg__c() As System.Nullable(Of Boolean)
            Get
                Return Me.iMPACTEntryFlg__cField
            End Get
            Set
                Me.iMPACTEntryFlg__cField = value
                Me.RaisePropertyChanged("IMPACTEntryFlg__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                ' Reports whatever was last assigned or deserialized. This class does not act on
                ' it, so a record reading True still behaves like any other instance here.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property MDM__c() As System.Nullable(Of Boolean)
            Get
                Return Me.mDM__cField
            End Get
            Set
                Me.mDM__cField = value
                Me.RaisePropertyChanged("MDM__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property MPCNO__c() As String
            Get
                Return Me.mPCNO__cField
            End Get
            Set
                Me.mPCNO__cField = value
                Me.RaisePropertyChanged("MPCNO__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property Notes() As QueryResult
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                Me.RaisePropertyChanged("Notes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property NotesAndAttachments() As QueryResult
            Get
                ' NotesAndAttachments is held apart from Notes and Attachments, and nothing here
                ' merges the three. A caller reading this property gets only what was assigned to
                ' it.
                Return Me.notesAndAttachmentsField
            End Get
            Set
                Me.notesAndAttachmentsField = value
                Me.RaisePropertyChanged("NotesAndAttachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property OSVerUp__c() As System.Nullable(Of Boolean)
            Get
                Return Me.oSVerUp__cField
            End Get
            Set
                Me.oSVerUp__cField = value
                Me.RaisePropertyChanged("OSVerUp__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property Owner() As Name
            Get
                ' Returns a Name object, not a User. Code that treats CreatedBy, LastModifiedBy
                ' and Owner alike must allow for the different type.
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property OwnerId() As String
            Get
                Return Me.ownerIdField
            End Get
            Set
                ' As with CreatedById, assigning a new Id here leaves Owner untouched.
                Me.ownerIdField = value
                Me.RaisePropertyChanged("OwnerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property ProcessInstances() As QueryResult
            Get
                Return Me.processInstancesField
            End Get
            Set
                Me.processInstancesField = value
                Me.RaisePropertyChanged("ProcessInstances")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property ProcessSteps() As QueryResult
            Get
                Return Me.processStepsField
            End Get
            Set
                Me.processStepsField = value
                Me.RaisePropertyChanged("ProcessSteps")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property RecordType() As RecordType
            Get
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
                Me.RaisePropertyChanged("RecordType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property RecordTypeId() As String
            Get
                Return Me.recordTypeIdField
            End Get
            Set
                ' RecordTypeId and RecordType are stored apart. Setting the Id alone changes only
                ' the Id element, while RecordType keeps whatever object it already held.
                Me.recordTypeIdField = value
                Me.RaisePropertyChanged("RecordTypeId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                ' Carries the date and the time, since no DataType restricts it. Together with
                ' CreatedDate and LastModifiedDate, it is one of three full-timestamp fields in
                ' the class.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                Return Me.userRecordAccessField
            End Get
            Set
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property WorkedCnt__c() As System.Nullable(Of Double)
            Get
                Return Me.workedCnt__cField
            End Get
            Set
                Me.workedCnt__cField = value
                Me.RaisePropertyChanged("WorkedCnt__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WorkedCnt__cSpecified() As Boolean
            Get
                Return Me.workedCnt__cFieldSpecified
            End Get
            Set
                ' Example: WorkedCnt__c set to 12 with this flag still False sends no WorkedCnt__c
                ' element at all, so the receiver sees the count as absent rather than as 12. The
                ' two setters do not call each other.
                Me.workedCnt__cFieldSpecified = value
                Me.RaisePropertyChanged("WorkedCnt__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=34)>  _
        Public Property auEntryDay__c() As System.Nullable(Of Date)
            Get
                ' After deserialization the time part is midnight, because xs:date text carries no
                ' time. Comparisons against a full timestamp such as SystemModstamp must allow for
                ' that.
                Return Me.auEntryDay__cField
            End Get
            Set
                ' Any time of day assigned here is kept in memory but dropped on serialization. A
                ' value at 15:30 travels as the day alone and comes back as midnight.
                Me.auEntryDay__cField = value
                Me.RaisePropertyChanged("auEntryDay__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property auEntryDay__cSpecified() As Boolean
            Get
                Return Me.auEntryDay__cFieldSpecified
            End Get
            Set
                Me.auEntryDay__cFieldSpecified = value
                Me.RaisePropertyChanged("auEntryDay__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property confirmCnt__c() As System.Nullable(Of Double)
            Get
                Return Me.confirmCnt__cField
            End Get
            Set
                Me.confirmCnt__cField = value
                Me.RaisePropertyChanged("confirmCnt__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property deliveredCnt__c() As System.Nullable(Of Double)
            Get
                Return Me.deliveredCnt__cField
            End Get
            Set
                Me.deliveredCnt__cField = value
                Me.RaisePropertyChanged("deliveredCnt__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=37)>  _
        Public Property deliveredDay__c() As System.Nullable(Of Date)
            Get
                Return Me.deliveredDay__cField
            End Get
            Set
                Me.deliveredDay__cField = value
                Me.RaisePropertyChanged("deliveredDay__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property earlyCnt__c() As System.Nullable(Of Double)
            Get
                Return Me.earlyCnt__cField
            End Get
            Set
                Me.earlyCnt__cField = value
                Me.RaisePropertyChanged("earlyCnt__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
        Public Property irregular__c() As System.Nullable(Of Double)
            Get
                Return Me.irregular__cField
            End Get
            Set
                Me.irregular__cField = value
                Me.RaisePropertyChanged("irregular__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property lot__c() As System.Nullable(Of Double)
            Get
                Return Me.lot__cField
            End Get
            Set
                Me.lot__cField = value
                Me.RaisePropertyChanged("lot__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
        Public Property memo__c() As String
            Get
                Return Me.memo__cField
            End Get
            Set
                Me.memo__cField = value
                Me.RaisePropertyChanged("memo__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
        Public Property mobileInfo__c() As String
            Get
                Return Me.mobileInfo__cField
            End Get
            Set
                Me.mobileInfo__cField = value
                Me.RaisePropertyChanged("mobileInfo__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
        Public Property package__c() As String
            Get
                Return Me.package__cField
            End Get
            Set
                Me.package__cField = value
                Me.RaisePropertyChanged("package__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
        Public Property planno__c() As String
            Get
                Return Me.planno__cField
            End Get
            Set
                Me.planno__cField = value
                Me.RaisePropertyChanged("planno__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property rentalFlg__c() As System.Nullable(Of Boolean)
            Get
                ' rentalFlg__c is a nullable flag, while rentalopt__c below is a String, and the
                ' class keeps no link between them. A rental option can therefore be present while
                ' the flag is unset or False.
                Return Me.rentalFlg__cField
            End Get
            Set
                Me.rentalFlg__cField = value
                Me.RaisePropertyChanged("rentalFlg__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property rentalopt__c() As String
            Get
                Return Me.rentalopt__cField
            End Get
            Set
                Me.rentalopt__cField = value
                Me.RaisePropertyChanged("rentalopt__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=47)>  _
        Public Property shippingDay__c() As System.Nullable(Of Date)
            Get
                ' shippingDay__c, stockDay__c and deliveredDay__c are held independently. Nothing
                ' here orders them or checks one against another.
                Return Me.shippingDay__cField
            End Get
            Set
                Me.shippingDay__cField = value
                Me.RaisePropertyChanged("shippingDay__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
        Public Property status__c() As String
            Get
                ' Accepts any String, including an empty one and Nothing; this class checks no
                ' list of allowed statuses.
                Return Me.status__cField
            End Get
            Set
                Me.status__cField = value
                Me.RaisePropertyChanged("status__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=49)>  _
        Public Property stockDay__c() As System.Nullable(Of Date)
            Get
                Return Me.stockDay__cField
            End Get
            Set
                Me.stockDay__cField = value
                Me.RaisePropertyChanged("stockDay__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
        Public Property tacttime__c() As System.Nullable(Of Double)
            Get
                Return Me.tacttime__cField
            End Get
            Set
                Me.tacttime__cField = value
                Me.RaisePropertyChanged("tacttime__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
        Public Property type__c() As String
            Get
                Return Me.type__cField
            End Get
            Set
                Me.type__cField = value
                Me.RaisePropertyChanged("type__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
        Public Property workbase__c() As String
            Get
                Return Me.workbase__cField
            End Get
            Set
                Me.workbase__cField = value
                Me.RaisePropertyChanged("workbase__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
        Public Property workingday__c() As System.Nullable(Of Double)
            Get
                ' Although its name suggests a day, workingday__c is a Nullable Double with no
                ' DataType. It serializes as a number, not as a date.
                Return Me.workingday__cField
            End Get
            Set
                Me.workingday__cField = value
                Me.RaisePropertyChanged("workingday__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property workingday__cSpecified() As Boolean
            Get
                Return Me.workingday__cFieldSpecified
            End Get
            Set
                Me.workingday__cFieldSpecified = value
                Me.RaisePropertyChanged("workingday__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
        Public Property workplanRK1__r() As QueryResult
            Get
                ' Orders 54 and 55 make the two workplanRK elements the last written for this
                ' record. A serialized property added after them needs a higher Order, such as 56,
                ' to follow them in the XML.
                Return Me.workplanRK1__rField
            End Get
            Set
                Me.workplanRK1__rField = value
                Me.RaisePropertyChanged("workplanRK1__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
        Public Property workplanRK2__r() As QueryResult
            Get
                Return Me.workplanRK2__rField
            End Get
            Set
                Me.workplanRK2__rField = value
                ' Raises the notification under workplanRK2__r. As elsewhere, assigning the same
                ' QueryResult again still raises it, because the setter makes no comparison.
                Me.RaisePropertyChanged("workplanRK2__r")
            End Set
        End Property
    End Class
    
End Namespace
