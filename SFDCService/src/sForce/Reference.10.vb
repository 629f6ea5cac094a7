' Defines four serializable record types that the XML serializer maps to and from elements in the
' urn:sobject.enterprise.soap.sforce.com namespace; each derives from sObject and adds only typed
' data. Every public property wraps one private field: the getter returns it, and the setter
' stores the value and then calls the inherited RaisePropertyChanged with the property's own name
' as a string literal. Value-type properties have a companion ...Specified Boolean that the
' serializer checks to decide whether the element is written, so callers must set both. The three
' ...__History classes share one shape and differ only in the type of Parent. Option Strict Off
' permits implicit narrowing conversions and late binding here.
Option Strict Off
Option Explicit On


Namespace sForce

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class option_history__c
        Inherits sObject

        ''' <summary>
        ''' option_history__c holds one record's scalar values, its related records and its child
        ''' collections. Each QueryResult member is stored exactly as assigned and is never built or
        ''' checked here, so an unset collection stays Nothing. Because IsNullable is True on every
        ''' element, a Nothing reference is written as a nil element rather than being dropped.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult

        Private attachmentsField As QueryResult

        Private combinedAttachmentsField As QueryResult

        ''' <summary>
        ''' The related User object and the CreatedById string below are two independent fields. No
        ''' setter copies one into the other, so after assigning CreatedBy the Id may still be
        ''' Nothing or hold a different value unless the caller sets it too.
        ''' </summary>
        Private createdByField As User

        Private createdByIdField As String

        ''' <summary>
        ''' Held as Nullable(Of Date) together with a separate Specified flag. Two states must be
        ''' told apart: the flag decides whether the element appears at all, and the Nullable value
        ''' decides what it contains when it does.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)

        ''' <summary>
        ''' Serializer-only flag with no XML element of its own. When it is False, CreatedDate is
        ''' left out of the output whatever its value. When an incoming document contains the
        ''' element, the serializer sets the flag to True, and the setter then raises its own
        ''' notification.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean

        Private feedSubscriptionsForEntityField As QueryResult

        ''' <summary>
        ''' Nullable so that "not supplied" can differ from False. As with the dates, the output
        ''' depends on isDeletedFieldSpecified and not on whether this value HasValue.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)

        Private isDeletedFieldSpecified As Boolean

        ''' <summary>
        ''' Paired with lastModifiedByIdField under the same rule as CreatedBy: each is assigned on
        ''' its own, and no code here keeps the object and its Id consistent.
        ''' </summary>
        Private lastModifiedByField As User

        Private lastModifiedByIdField As String

        Private lastModifiedDateField As System.Nullable(Of Date)

        Private lastModifiedDateFieldSpecified As Boolean

        ''' <summary>
        ''' Plain String with no length or content check. Nothing leaves the element nil, because
        ''' IsNullable is True and strings have no Specified flag.
        ''' </summary>
        Private nameField As String

        Private notesField As QueryResult

        Private notesAndAttachmentsField As QueryResult

        Private processInstancesField As QueryResult

        Private processStepsField As QueryResult

        Private systemModstampField As System.Nullable(Of Date)

        Private systemModstampFieldSpecified As Boolean

        ''' <summary>
        ''' Stored as given. This class never reads or derives it, so its contents depend only on
        ''' what the caller or the deserialized document put there.
        ''' </summary>
        Private userRecordAccessField As UserRecordAccess

        ''' <summary>
        ''' One of three custom date fields whose elements use DataType "date". Only the calendar
        ''' date is written, so any time-of-day part set in code is not sent and a deserialized
        ''' value comes back at midnight.
        ''' </summary>
        Private bat_change_fin_date__cField As System.Nullable(Of Date)

        Private bat_change_fin_date__cFieldSpecified As Boolean

        ''' <summary>
        ''' Same date-only handling as bat_change_fin_date__cField, with its own independent
        ''' Specified flag, so setting one date never marks the other as present.
        ''' </summary>
        Private bat_change_req_date__cField As System.Nullable(Of Date)

        Private bat_change_req_date__cFieldSpecified As Boolean

        ''' <summary>
        ''' Custom text field. No trimming or validation is done, so the element text is exactly the
        ''' stored string.
        ''' </summary>
        Private option_name__cField As String

        ''' <summary>
        ''' Date-only field like the two bat_change dates. The element is written only when
        ''' option_use_date__cFieldSpecified is True.
        ''' </summary>
        Private option_use_date__cField As System.Nullable(Of Date)

        Private option_use_date__cFieldSpecified As Boolean

        ''' <summary>
        ''' Kept as free text and not as an enumeration, so the class accepts any string; only code
        ''' outside this class could restrict the allowed values.
        ''' </summary>
        Private status__cField As String

        ''' <summary>
        ''' Holds a reference as a String, while tanmatujyoho__rField holds the related
        ''' tanmatujyoho__c object. The Order values put the string at 23 and the object at 24, and
        ''' the two fields are never synchronized.
        ''' </summary>
        Private tanmatujyoho__cField As String

        ''' <summary>
        ''' The type named tanmatujyoho__c here is a class, separate from the String property of the
        ''' same name in this class. The property tanmatujyoho__r returns this object, and
        ''' tanmatujyoho__c returns the string.
        ''' </summary>
        Private tanmatujyoho__rField As tanmatujyoho__c

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' Returns the stored reference itself, so a caller that changes the returned
                ' QueryResult changes this record's copy without raising any notification.
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' The value is stored before RaisePropertyChanged runs, so any handler that reads
                ' AttachedContentDocuments during the notification already sees the new value.
                Me.attachedContentDocumentsField = value
                ' The name string must match the property name exactly. Renaming the property
                ' without editing this literal would send notifications under the old name.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Attachments() As QueryResult
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
                Me.RaisePropertyChanged("Attachments")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CombinedAttachments() As QueryResult
            Get
                Return Me.combinedAttachmentsField
            End Get
            Set
                Me.combinedAttachmentsField = value
                Me.RaisePropertyChanged("CombinedAttachments")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
                ' Assigning a date here does not set CreatedDateSpecified. A caller who sets only
                ' the value gets no CreatedDate element in the output until the flag is also set
                ' to True.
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
                ' XmlIgnore keeps this flag out of the XML and therefore also out of the Order
                ' sequence. That is why the Order values on the neighboring properties run 5 and
                ' then 6 with no gap for it.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                ' Nothing and False are distinct results: Nothing means no value was received or
                ' set, and is what the getter returns before any assignment.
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
                ' Unlike the three custom date fields, this element has no DataType "date", so the
                ' full date and time are serialized.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property Name() As String
            Get
                ' Order 11 fixes where the Name element sits among its siblings. Because every
                ' serialized member here declares an Order, any new member must declare one too
                ' and fit into this sequence.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                ' Returns the Nullable value unchanged. Whether it was ever written out is known
                ' only from SystemModstampSpecified.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=18)>  _
        Public Property bat_change_fin_date__c() As System.Nullable(Of Date)
            Get
                Return Me.bat_change_fin_date__cField
            End Get
            Set
                ' The value may carry a time part in memory, because only serialization reduces it
                ' to a date. Code reading it back before a round trip can therefore still see the
                ' time.
                Me.bat_change_fin_date__cField = value
                Me.RaisePropertyChanged("bat_change_fin_date__c")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bat_change_fin_date__cSpecified() As Boolean
            Get
                Return Me.bat_change_fin_date__cFieldSpecified
            End Get
            Set
                Me.bat_change_fin_date__cFieldSpecified = value
                Me.RaisePropertyChanged("bat_change_fin_date__cSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=19)>  _
        Public Property bat_change_req_date__c() As System.Nullable(Of Date)
            Get
                Return Me.bat_change_req_date__cField
            End Get
            Set
                ' Each date setter raises a notification only for the value. The matching
                ' Specified setter raises a separate one under the name with the "Specified"
                ' suffix, so two notifications arrive when both are set.
                Me.bat_change_req_date__cField = value
                Me.RaisePropertyChanged("bat_change_req_date__c")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bat_change_req_date__cSpecified() As Boolean
            Get
                Return Me.bat_change_req_date__cFieldSpecified
            End Get
            Set
                Me.bat_change_req_date__cFieldSpecified = value
                Me.RaisePropertyChanged("bat_change_req_date__cSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property option_name__c() As String
            Get
                Return Me.option_name__cField
            End Get
            Set
                ' The notification name is the property name with its __c suffix, matching the XML
                ' element name, since the XmlElementAttribute sets no ElementName.
                Me.option_name__cField = value
                Me.RaisePropertyChanged("option_name__c")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=21)>  _
        Public Property option_use_date__c() As System.Nullable(Of Date)
            Get
                Return Me.option_use_date__cField
            End Get
            Set
                ' As with the other dates, assigning here leaves option_use_date__cSpecified
                ' unchanged, so the caller must set the flag before serializing.
                Me.option_use_date__cField = value
                Me.RaisePropertyChanged("option_use_date__c")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property option_use_date__cSpecified() As Boolean
            Get
                Return Me.option_use_date__cFieldSpecified
            End Get
            Set
                Me.option_use_date__cFieldSpecified = value
                Me.RaisePropertyChanged("option_use_date__cSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property status__c() As String
            Get
                Return Me.status__cField
            End Get
            Set
                ' Accepts any string, Nothing included. Nothing is then written as a nil status__c
                ' element.
                Me.status__cField = value
                Me.RaisePropertyChanged("status__c")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property tanmatujyoho__c() As String
            Get
                Return Me.tanmatujyoho__cField
            End Get
            Set
                ' Changing this string does not clear or replace tanmatujyoho__r, so the two can
                ' refer to different records after the assignment.
                Me.tanmatujyoho__cField = value
                Me.RaisePropertyChanged("tanmatujyoho__c")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property tanmatujyoho__r() As tanmatujyoho__c
            Get
                Return Me.tanmatujyoho__rField
            End Get
            Set
                ' Stores the object reference only. Its Id is not copied into tanmatujyoho__c.
                Me.tanmatujyoho__rField = value
                Me.RaisePropertyChanged("tanmatujyoho__r")
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class mm_kamoku__History
        Inherits sObject

        ''' <summary>
        ''' mm_kamoku__History holds one change entry for a parent record: which field changed, its
        ''' old and new values, who made the change and when. Unlike option_history__c, CreatedBy is
        ''' typed as Name rather than User, and the class has no child collections.
        ''' </summary>
        Private createdByField As Name

        Private createdByIdField As String

        Private createdDateField As System.Nullable(Of Date)

        Private createdDateFieldSpecified As Boolean

        ''' <summary>
        ''' Holds the changed field's name as plain text. Nothing here checks that it names a real
        ''' field of the parent.
        ''' </summary>
        Private fieldField As String

        Private isDeletedField As System.Nullable(Of Boolean)

        Private isDeletedFieldSpecified As Boolean

        ''' <summary>
        ''' Declared As Object so a value of any type can be held. The serializer writes an xsi:type
        ''' attribute for it and rebuilds the runtime type from that attribute on reading, so
        ''' callers must inspect the type before casting.
        ''' </summary>
        Private newValueField As Object

        ''' <summary>
        ''' Same Object typing as newValueField. OldValue and NewValue are independent, so the two
        ''' may hold different runtime types for the same entry.
        ''' </summary>
        Private oldValueField As Object

        ''' <summary>
        ''' The nested parent record typed as mm_kamoku__c, paired with parentIdField. Neither
        ''' setter updates the other.
        ''' </summary>
        Private parentField As mm_kamoku__c

        Private parentIdField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As Name
            Get
                ' The getter returns a Name instance and not a User, so code written against
                ' option_history__c.CreatedBy cannot take this value without a conversion.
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
                ' This date has no DataType "date", so the full timestamp is serialized. Like the
                ' others, it is written only when CreatedDateSpecified is True.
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
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                ' Any string is stored, and the notification carries the literal "Field", which
                ' matches the property name.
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
                Return Me.newValueField
            End Get
            Set
                ' Stores the given object as it is. Option Strict Off in this file lets callers
                ' assign values that would otherwise need explicit conversion.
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
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As mm_kamoku__c
            Get
                Return Me.parentField
            End Get
            Set
                ' Assigning a parent object leaves ParentId as it was, so callers wanting both in
                ' the XML must set each one.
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
                ' ParentId is the last element, at Order 8. A member added after it needs Order 9
                ' or above to keep the sequence.
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class kokyaku__History
        Inherits sObject

        ''' <summary>
        ''' kokyaku__History has the same members, Order values and notification names as
        ''' mm_kamoku__History; only Parent is typed as kokyaku__c. A change made to one of the
        ''' History classes has to be repeated in the others to keep them alike.
        ''' </summary>
        Private createdByField As Name

        Private createdByIdField As String

        Private createdDateField As System.Nullable(Of Date)

        Private createdDateFieldSpecified As Boolean

        Private fieldField As String

        Private isDeletedField As System.Nullable(Of Boolean)

        Private isDeletedFieldSpecified As Boolean

        ''' <summary>
        ''' Object-typed like the other History classes, so the runtime type of NewValue comes from
        ''' the xsi:type in the document.
        ''' </summary>
        Private newValueField As Object

        Private oldValueField As Object

        ''' <summary>
        ''' Typed as kokyaku__c. This is the only field whose type separates this class from the
        ''' other two History classes.
        ''' </summary>
        Private parentField As kokyaku__c

        Private parentIdField As String

        '''<remarks/>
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
                ' Full date and time are kept and serialized, gated by CreatedDateSpecified as in
                ' the other classes.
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
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                ' Field names the changed field as text. No check ties it to the members of
                ' kokyaku__c.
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
                Return Me.newValueField
            End Get
            Set
                ' Stored without conversion or copying, and the notification fires after the field
                ' is updated.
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
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As kokyaku__c
            Get
                Return Me.parentField
            End Get
            Set
                ' Independent of ParentId, so the nested object and the Id can disagree unless the
                ' caller keeps them matched.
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
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class kittinganken__History
        Inherits sObject

        ''' <summary>
        ''' kittinganken__History is the third History class of the same shape, with Parent typed as
        ''' kittinganken__c. Its Order values run from 0 to 8, and its date and Boolean flags behave
        ''' as in the two classes above.
        ''' </summary>
        Private createdByField As Name

        Private createdByIdField As String

        Private createdDateField As System.Nullable(Of Date)

        Private createdDateFieldSpecified As Boolean

        Private fieldField As String

        Private isDeletedField As System.Nullable(Of Boolean)

        Private isDeletedFieldSpecified As Boolean

        Private newValueField As Object

        Private oldValueField As Object

        ''' <summary>
        ''' Typed as kittinganken__c, which is the only difference from the other two History
        ''' classes' parent field.
        ''' </summary>
        Private parentField As kittinganken__c

        Private parentIdField As String

        '''<remarks/>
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
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                ' The notification name "Field" must match the property if the property is ever
                ' renamed.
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
                Return Me.newValueField
            End Get
            Set
                ' Accepts any object. A value whose type the serializer cannot handle would fail
                ' only when serializing, not here.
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
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As kittinganken__c
            Get
                Return Me.parentField
            End Get
            Set
                ' The parent object is stored before the notification, so handlers see the new
                ' Parent, but ParentId is unchanged.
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
                ' Stores the Id string as given. It is not checked against Parent.
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
End Namespace
