' Defines two XML-bound record classes in the sforce enterprise SOAP namespace. Well_Known__c
' carries one record's scalar values, owner and audit data, and its related-record query results.
' Well_Known__History carries one field-change entry, which points back to a Well_Known__c through
' Parent and ParentId. Both inherit sObject and keep every value in a private backing field behind
' a property whose setter stores the value and then calls the inherited RaisePropertyChanged with
' the property's name. XmlSerializer handles the elements in the sequence fixed by each Order, and
' each value-typed property is paired with an XmlIgnore'd Specified flag that decides whether its
' element is written at all. Code that builds a record to send must therefore set both a value and
' its flag, while records read from XML get their flags set by the serializer.
Option Strict Off
Option Explicit On


Namespace sForce
    
    ''' <summary>
    ''' Carries one Well_Known__c record between the program and the SOAP layer. XmlType binds the
    ''' type name to the enterprise sobject namespace, so the serializer matches and writes that
    ''' namespace for it. Serializable lets runtime serialization copy the private fields as well.
    ''' DebuggerStepThrough makes the debugger step over the many one-line accessors below. Members
    ''' fall into three groups: scalar values, single related records typed User, Name or
    ''' UserRecordAccess, and child lists held as QueryResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class Well_Known__c
        Inherits sObject
        
        ''' <summary>
        ''' Child lists such as this one are QueryResult references with no Specified flag. An unset
        ''' list stays Nothing, and because its element is declared nillable it is written as an
        ''' xsi:nil element rather than left out.
        ''' </summary>
        Private activityHistoriesField As QueryResult
        
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' The creating user as a nested User record. CreatedById below holds only an id string,
        ''' and nothing in this class keeps the two in step, so either can be set without the other.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Each Nullable date and boolean is followed by its own Specified field. All of these
        ''' start as Nothing and False, so a newly constructed object sends none of these elements
        ''' until its flags are raised.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Stays False until a caller sets it, or until the serializer sets it on finding a
        ''' CreatedDate element while reading. While it is False, CreatedDate is left out of the XML
        ''' even if a value is stored.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a date-only value. The DataType on the Entry_Date__c property controls how it is
        ''' written.
        ''' </summary>
        Private entry_Date__cField As System.Nullable(Of Date)
        
        Private entry_Date__cFieldSpecified As Boolean
        
        Private eventsField As QueryResult
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private historiesField As QueryResult
        
        ''' <summary>
        ''' First of the Nullable(Of Boolean) custom fields. Every one of them, through
        ''' yoshi__cField, uses the same pair of a value field and a Specified field declared right
        ''' after it.
        ''' </summary>
        Private ike__cField As System.Nullable(Of Boolean)
        
        Private ike__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable here as well, so a record built locally has no IsDeleted value until one is
        ''' assigned.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private kato__cField As System.Nullable(Of Boolean)
        
        Private kato__cFieldSpecified As Boolean
        
        Private kawa__cField As System.Nullable(Of Boolean)
        
        Private kawa__cFieldSpecified As Boolean
        
        Private kuro__cField As System.Nullable(Of Boolean)
        
        Private kuro__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another date-only field, written with DataType "date" like entry_Date__cField.
        ''' </summary>
        Private lastActivityDateField As System.Nullable(Of Date)
        
        Private lastActivityDateFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private lastReferencedDateField As System.Nullable(Of Date)
        
        Private lastReferencedDateFieldSpecified As Boolean
        
        Private lastViewedDateField As System.Nullable(Of Date)
        
        Private lastViewedDateFieldSpecified As Boolean
        
        Private mori__cField As System.Nullable(Of Boolean)
        
        Private mori__cFieldSpecified As Boolean
        
        Private naka__cField As System.Nullable(Of Boolean)
        
        Private naka__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String with no Specified partner. Nothing is its only empty state, which the nillable
        ''' element turns into xsi:nil on write.
        ''' </summary>
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        Private nuno__cField As System.Nullable(Of Boolean)
        
        Private nuno__cFieldSpecified As Boolean
        
        Private ono__cField As System.Nullable(Of Boolean)
        
        Private ono__cFieldSpecified As Boolean
        
        Private oosu__cField As System.Nullable(Of Boolean)
        
        Private oosu__cFieldSpecified As Boolean
        
        Private openActivitiesField As QueryResult
        
        ''' <summary>
        ''' The owner is typed Name, while CreatedBy and LastModifiedBy are typed User. Code reading
        ''' Owner must treat it as a Name.
        ''' </summary>
        Private ownerField As Name
        
        ''' <summary>
        ''' Set independently of ownerField. Changing one leaves the other as it was.
        ''' </summary>
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        ''' <summary>
        ''' Text custom fields such as this and the three below carry no Specified flag. Any of them
        ''' that is Nothing is still written, as a nil element.
        ''' </summary>
        Private registrant__cField As String
        
        Private sorting__cField As String
        
        Private status__cField As String
        
        Private summary__cField As String
        
        Private suzu__cField As System.Nullable(Of Boolean)
        
        Private suzu__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Full date-time value with a Specified flag, like createdDateField.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private taka__cField As System.Nullable(Of Boolean)
        
        Private taka__cFieldSpecified As Boolean
        
        Private tasksField As QueryResult
        
        ''' <summary>
        ''' Single nested record of type UserRecordAccess. Like the QueryResult fields it has no
        ''' Specified flag and is written as nil when Nothing.
        ''' </summary>
        Private userRecordAccessField As UserRecordAccess
        
        Private yama__cField As System.Nullable(Of Boolean)
        
        Private yama__cFieldSpecified As Boolean
        
        Private yoshi__cField As System.Nullable(Of Boolean)
        
        Private yoshi__cFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ActivityHistories() As QueryResult
            Get
                ' Getters return the backing field as stored and do no lazy loading or conversion.
                Return Me.activityHistoriesField
            End Get
            Set
                ' Each setter stores the value first and only then calls the inherited
                ' RaisePropertyChanged. A handler that reads the property back during the
                ' notification therefore sees the new value. There is no comparison with the old
                ' value, so assigning the same value again still notifies.
                Me.activityHistoriesField = value
                ' The literal passed must match the property name exactly. Renaming the property
                ' without changing this string would notify under the old name.
                Me.RaisePropertyChanged("ActivityHistories")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' The Order values run from 0 to 45 through the element properties in name order.
                ' Specified properties take no Order because they are ignored. A newly added
                ' element property needs its own Order value too, since XmlSerializer rejects a
                ' type where only some members are ordered.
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
                Return Me.attachmentsField
            End Get
            Set
                ' Replacing the whole QueryResult is what notifies. Changes inside an existing
                ' QueryResult do not pass through this setter.
                Me.attachmentsField = value
                Me.RaisePropertyChanged("Attachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property CombinedAttachments() As QueryResult
            Get
                Return Me.combinedAttachmentsField
            End Get
            Set
                ' Notifies only on replacement of the reference, like the other QueryResult
                ' setters.
                Me.combinedAttachmentsField = value
                Me.RaisePropertyChanged("CombinedAttachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CreatedBy() As User
            Get
                Return Me.createdByField
            End Get
            Set
                ' Assigning a User here does not update CreatedById. Keep the two consistent
                ' yourself if both are sent.
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CreatedById() As String
            Get
                Return Me.createdByIdField
            End Get
            Set
                ' Plain string id with no format check. An empty string is written as an empty
                ' element, and Nothing as xsi:nil.
                Me.createdByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                ' CreatedDate has no DataType, so it travels as a full date-time. Compare
                ' Entry_Date__c, which is written date-only.
                Return Me.createdDateField
            End Get
            Set
                ' Storing a value alone does not mark it for sending. CreatedDateSpecified must
                ' also be True, otherwise the element is dropped when the record is serialized.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer recognises the
                ' "Specified" suffix on the matching property name and consults the flag to decide
                ' whether CreatedDate is emitted.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Setting the flag True while CreatedDate is Nothing still emits the element, as
                ' xsi:nil, because the property is declared nillable.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=7)>  _
        Public Property Entry_Date__c() As System.Nullable(Of Date)
            Get
                ' DataType "date" makes the serializer write and parse only the calendar date. Any
                ' time of day held in the stored Date is dropped on write, and a value read back
                ' carries no time part.
                Return Me.entry_Date__cField
            End Get
            Set
                ' Same two-step rule as CreatedDate: assign the value and set
                ' Entry_Date__cSpecified to True for it to be written.
                Me.entry_Date__cField = value
                Me.RaisePropertyChanged("Entry_Date__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Entry_Date__cSpecified() As Boolean
            Get
                Return Me.entry_Date__cFieldSpecified
            End Get
            Set
                ' Raising this flag without assigning Entry_Date__c sends a nil date element.
                Me.entry_Date__cFieldSpecified = value
                Me.RaisePropertyChanged("Entry_Date__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property Events() As QueryResult
            Get
                Return Me.eventsField
            End Get
            Set
                ' Replacing Events notifies under "Events". The content of the QueryResult is not
                ' checked here.
                Me.eventsField = value
                Me.RaisePropertyChanged("Events")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property FeedSubscriptionsForEntity() As QueryResult
            Get
                Return Me.feedSubscriptionsForEntityField
            End Get
            Set
                ' Stored as given. Nothing is allowed and is written as a nil element.
                Me.feedSubscriptionsForEntityField = value
                Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property Histories() As QueryResult
            Get
                Return Me.historiesField
            End Get
            Set
                ' Holds child history rows as a QueryResult. The rows themselves are described by
                ' Well_Known__History at the end of this file.
                Me.historiesField = value
                Me.RaisePropertyChanged("Histories")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property Ike__c() As System.Nullable(Of Boolean)
            Get
                ' A Nothing here can come from a missing element or from one sent as nil.
                ' Ike__cSpecified being True tells you the element was present when the record was
                ' read.
                Return Me.ike__cField
            End Get
            Set
                ' For example, to send a value you set Ike__c = True and Ike__cSpecified = True.
                ' With only the first step the serialized record carries no Ike__c element at all.
                Me.ike__cField = value
                Me.RaisePropertyChanged("Ike__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Ike__cSpecified() As Boolean
            Get
                ' Read by XmlSerializer before writing Ike__c. False suppresses the element,
                ' whatever Ike__c holds.
                Return Me.ike__cFieldSpecified
            End Get
            Set
                Me.ike__cFieldSpecified = value
                Me.RaisePropertyChanged("Ike__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.isDeletedField
            End Get
            Set
                ' Nullable, so Nothing and False are distinct. Only an explicit False paired with
                ' a True IsDeletedSpecified sends a false value.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Kato__c() As System.Nullable(Of Boolean)
            Get
                Return Me.kato__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c. Setting Kato__c never touches
                ' Kato__cSpecified.
                Me.kato__cField = value
                Me.RaisePropertyChanged("Kato__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Kato__cSpecified() As Boolean
            Get
                Return Me.kato__cFieldSpecified
            End Get
            Set
                ' Written separately from the value. Resetting it to False withdraws Kato__c from
                ' the next serialization without clearing the stored value.
                Me.kato__cFieldSpecified = value
                Me.RaisePropertyChanged("Kato__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property Kawa__c() As System.Nullable(Of Boolean)
            Get
                Return Me.kawa__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c applies to Kawa__c.
                Me.kawa__cField = value
                Me.RaisePropertyChanged("Kawa__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Kawa__cSpecified() As Boolean
            Get
                Return Me.kawa__cFieldSpecified
            End Get
            Set
                Me.kawa__cFieldSpecified = value
                Me.RaisePropertyChanged("Kawa__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property Kuro__c() As System.Nullable(Of Boolean)
            Get
                Return Me.kuro__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c applies to Kuro__c.
                Me.kuro__cField = value
                Me.RaisePropertyChanged("Kuro__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Kuro__cSpecified() As Boolean
            Get
                Return Me.kuro__cFieldSpecified
            End Get
            Set
                Me.kuro__cFieldSpecified = value
                Me.RaisePropertyChanged("Kuro__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=16)>  _
        Public Property LastActivityDate() As System.Nullable(Of Date)
            Get
                ' Written date-only through DataType "date", like Entry_Date__c, so any time part
                ' is lost on write.
                Return Me.lastActivityDateField
            End Get
            Set
                Me.lastActivityDateField = value
                Me.RaisePropertyChanged("LastActivityDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastActivityDateSpecified() As Boolean
            Get
                Return Me.lastActivityDateFieldSpecified
            End Get
            Set
                ' Must be True for LastActivityDate to appear in the output.
                Me.lastActivityDateFieldSpecified = value
                Me.RaisePropertyChanged("LastActivityDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                ' Typed User like CreatedBy. LastModifiedById is kept separately and is not
                ' derived from it.
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' Full date-time with no DataType. It is written only while
                ' LastModifiedDateSpecified is True.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property LastReferencedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastReferencedDateField
            End Get
            Set
                ' No DataType, so it is a full date-time unlike LastActivityDate. It is sent only
                ' with its Specified flag raised.
                Me.lastReferencedDateField = value
                Me.RaisePropertyChanged("LastReferencedDate")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property LastViewedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastViewedDateField
            End Get
            Set
                ' Same value-plus-flag rule as LastReferencedDate.
                Me.lastViewedDateField = value
                Me.RaisePropertyChanged("LastViewedDate")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property Mori__c() As System.Nullable(Of Boolean)
            Get
                Return Me.mori__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c applies to Mori__c.
                Me.mori__cField = value
                Me.RaisePropertyChanged("Mori__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Mori__cSpecified() As Boolean
            Get
                Return Me.mori__cFieldSpecified
            End Get
            Set
                Me.mori__cFieldSpecified = value
                Me.RaisePropertyChanged("Mori__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property Naka__c() As System.Nullable(Of Boolean)
            Get
                Return Me.naka__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c applies to Naka__c.
                Me.naka__cField = value
                Me.RaisePropertyChanged("Naka__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Naka__cSpecified() As Boolean
            Get
                Return Me.naka__cFieldSpecified
            End Get
            Set
                Me.naka__cFieldSpecified = value
                Me.RaisePropertyChanged("Naka__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' With no Specified flag, Name is always part of the serialized record, as xsi:nil
                ' when it is Nothing.
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property Notes() As QueryResult
            Get
                Return Me.notesField
            End Get
            Set
                ' Replaced as a whole. NotesAndAttachments below is a separate list and is not
                ' kept in step with this one.
                Me.notesField = value
                Me.RaisePropertyChanged("Notes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property NotesAndAttachments() As QueryResult
            Get
                Return Me.notesAndAttachmentsField
            End Get
            Set
                Me.notesAndAttachmentsField = value
                Me.RaisePropertyChanged("NotesAndAttachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property Nuno__c() As System.Nullable(Of Boolean)
            Get
                Return Me.nuno__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c applies to Nuno__c.
                Me.nuno__cField = value
                Me.RaisePropertyChanged("Nuno__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Nuno__cSpecified() As Boolean
            Get
                Return Me.nuno__cFieldSpecified
            End Get
            Set
                Me.nuno__cFieldSpecified = value
                Me.RaisePropertyChanged("Nuno__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property Ono__c() As System.Nullable(Of Boolean)
            Get
                Return Me.ono__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c applies to Ono__c.
                Me.ono__cField = value
                Me.RaisePropertyChanged("Ono__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Ono__cSpecified() As Boolean
            Get
                Return Me.ono__cFieldSpecified
            End Get
            Set
                Me.ono__cFieldSpecified = value
                Me.RaisePropertyChanged("Ono__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property Oosu__c() As System.Nullable(Of Boolean)
            Get
                Return Me.oosu__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c applies to Oosu__c.
                Me.oosu__cField = value
                Me.RaisePropertyChanged("Oosu__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Oosu__cSpecified() As Boolean
            Get
                Return Me.oosu__cFieldSpecified
            End Get
            Set
                Me.oosu__cFieldSpecified = value
                Me.RaisePropertyChanged("Oosu__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property OpenActivities() As QueryResult
            Get
                Return Me.openActivitiesField
            End Get
            Set
                Me.openActivitiesField = value
                Me.RaisePropertyChanged("OpenActivities")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property Owner() As Name
            Get
                ' Returns the Name-typed owner, which is not a User like CreatedBy.
                Return Me.ownerField
            End Get
            Set
                ' Setting Owner leaves OwnerId unchanged, and setting OwnerId leaves Owner
                ' unchanged.
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property ProcessInstances() As QueryResult
            Get
                Return Me.processInstancesField
            End Get
            Set
                ' Child list stored as given. Nothing is written as a nil element.
                Me.processInstancesField = value
                Me.RaisePropertyChanged("ProcessInstances")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property Registrant__c() As String
            Get
                Return Me.registrant__cField
            End Get
            Set
                ' Free text with no length or format check here. Nothing becomes a nil element.
                Me.registrant__cField = value
                Me.RaisePropertyChanged("Registrant__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property Sorting__c() As String
            Get
                Return Me.sorting__cField
            End Get
            Set
                ' Stored and written as a plain string. Any ordering meaning of its content is not
                ' applied in this class.
                Me.sorting__cField = value
                Me.RaisePropertyChanged("Sorting__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property Status__c() As String
            Get
                Return Me.status__cField
            End Get
            Set
                ' Accepts any string. No set of allowed values is enforced here.
                Me.status__cField = value
                Me.RaisePropertyChanged("Status__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property Summary__c() As String
            Get
                Return Me.summary__cField
            End Get
            Set
                Me.summary__cField = value
                Me.RaisePropertyChanged("Summary__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
        Public Property Suzu__c() As System.Nullable(Of Boolean)
            Get
                Return Me.suzu__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c applies to Suzu__c.
                Me.suzu__cField = value
                Me.RaisePropertyChanged("Suzu__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Suzu__cSpecified() As Boolean
            Get
                Return Me.suzu__cFieldSpecified
            End Get
            Set
                Me.suzu__cFieldSpecified = value
                Me.RaisePropertyChanged("Suzu__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                ' Full date-time sent only when SystemModstampSpecified is True.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
        Public Property Taka__c() As System.Nullable(Of Boolean)
            Get
                Return Me.taka__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c applies to Taka__c.
                Me.taka__cField = value
                Me.RaisePropertyChanged("Taka__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Taka__cSpecified() As Boolean
            Get
                Return Me.taka__cFieldSpecified
            End Get
            Set
                Me.taka__cFieldSpecified = value
                Me.RaisePropertyChanged("Taka__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
        Public Property Tasks() As QueryResult
            Get
                Return Me.tasksField
            End Get
            Set
                ' Replaced as a whole, like the other QueryResult child lists.
                Me.tasksField = value
                Me.RaisePropertyChanged("Tasks")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                Return Me.userRecordAccessField
            End Get
            Set
                ' The property shares its name with its type. Assigning Nothing writes a nil
                ' element at Order 43.
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
        Public Property Yama__c() As System.Nullable(Of Boolean)
            Get
                Return Me.yama__cField
            End Get
            Set
                ' Same value-plus-flag rule as Ike__c applies to Yama__c.
                Me.yama__cField = value
                Me.RaisePropertyChanged("Yama__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Yama__cSpecified() As Boolean
            Get
                Return Me.yama__cFieldSpecified
            End Get
            Set
                Me.yama__cFieldSpecified = value
                Me.RaisePropertyChanged("Yama__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property Yoshi__c() As System.Nullable(Of Boolean)
            Get
                Return Me.yoshi__cField
            End Get
            Set
                ' Yoshi__c is the last ordered element, at Order 45. A new element appended after
                ' it would take Order 46.
                Me.yoshi__cField = value
                Me.RaisePropertyChanged("Yoshi__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Yoshi__cSpecified() As Boolean
            Get
                Return Me.yoshi__cFieldSpecified
            End Get
            Set
                ' Last Specified flag of the class. Like the rest, it only controls whether
                ' Yoshi__c is written.
                Me.yoshi__cFieldSpecified = value
                Me.RaisePropertyChanged("Yoshi__cSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class Well_Known__History
        Inherits sObject
        
        ''' <summary>
        ''' Well_Known__History holds one change entry: which field changed, its old and new values,
        ''' who made it and when, and the parent record. Its elements run from Order 0 to 8, and
        ''' only CreatedDate and IsDeleted carry Specified flags. CreatedBy here is typed Name, not
        ''' User as in Well_Known__c.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Full date-time with no DataType. It is written only while createdDateFieldSpecified is
        ''' True.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the changed field's identifier as a plain string. Nothing here checks it against
        ''' the properties of Well_Known__c.
        ''' </summary>
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed Object because the changed field's type varies. XmlSerializer writes the runtime
        ''' type as xsi:type and reads back according to the xsi:type it finds, so callers must
        ''' check the actual type before use.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        ''' <summary>
        ''' A full nested Well_Known__c, so a serialized history entry can carry the parent record
        ''' with all of its own elements and child lists.
        ''' </summary>
        Private parentField As Well_Known__c
        
        Private parentIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As Name
            Get
                Return Me.createdByField
            End Get
            Set
                ' Accepts a Name, unlike the User-typed CreatedBy of Well_Known__c, and does not
                ' update CreatedById.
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
                ' Store the value and set CreatedDateSpecified to True together, or the date is
                ' not written.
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
                ' False keeps CreatedDate out of the XML, and True with a Nothing date writes a
                ' nil element.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                ' Any string is accepted, including Nothing, which is written as a nil element.
                Me.fieldField = value
                Me.RaisePropertyChanged("Field")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.isDeletedField
            End Get
            Set
                ' Nullable, so Nothing differs from False. Only a value with IsDeletedSpecified
                ' True is sent.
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
        Public Property NewValue() As Object
            Get
                ' Because Option Strict is Off, this Object can be assigned to a typed variable
                ' without a cast. A mismatched runtime type then fails only when the conversion
                ' runs.
                Return Me.newValueField
            End Get
            Set
                ' Accepts any object. Its type must be one the serializer can write, or
                ' serialization of the whole entry fails.
                Me.newValueField = value
                Me.RaisePropertyChanged("NewValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property OldValue() As Object
            Get
                Return Me.oldValueField
            End Get
            Set
                ' Same Object handling as NewValue. A Nothing old value is written as a nil
                ' element.
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As Well_Known__c
            Get
                Return Me.parentField
            End Get
            Set
                ' Setting Parent does not fill ParentId from it. Code that needs both must set
                ' both.
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                ' Plain string id with no link enforced to Parent. Ordered last, at Order 8.
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
End Namespace
