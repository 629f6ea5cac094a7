' Defines three XML-serializable record types for a SOAP service: sign-in history entries, lead
' status values and lead sharing rows. Each derives from sObject and keeps one private backing
' field per property. Every setter stores the value, then calls the inherited RaisePropertyChanged
' with the property's name. When reading, XmlSerializer calls the setters in element order, and
' when writing it calls the getters in that same order. Value-typed properties are paired with a
' Specified flag that decides whether they are written, while string and object properties are
' always written, as xsi:nil when Nothing.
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
    ''' One sign-in history entry. Its elements use the urn:sobject.enterprise.soap.sforce.com
    ''' namespace, which must match the service's own for this type, or the type name will not
    ''' resolve on either side. XmlSerializer writes sObject's members before these. Every setter
    ''' raises a change notification, even when the new value equals the old one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class LoginHistory
        Inherits sObject
        
        ''' <summary>
        ''' Backing fields hold exactly what was set or read. No property here validates, trims or
        ''' converts its value.
        ''' </summary>
        Private apiTypeField As String
        
        Private apiVersionField As String
        
        Private applicationField As String
        
        Private browserField As String
        
        Private clientVersionField As String
        
        ''' <summary>
        ''' Holding Nothing here is not the same as leaving the element out. Whether LoginTime goes
        ''' out depends on loginTimeFieldSpecified, not on whether this field has a value.
        ''' </summary>
        Private loginTimeField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with LoginTime through the "Specified" suffix. While it is
        ''' False, LoginTime is left out of outgoing XML whatever it holds. On reading, it becomes
        ''' True only when the element was present.
        ''' </summary>
        Private loginTimeFieldSpecified As Boolean
        
        Private loginTypeField As String
        
        Private loginUrlField As String
        
        Private platformField As String
        
        Private sourceIpField As String
        
        Private statusField As String
        
        Private userIdField As String
        
        ''' <summary>
        ''' Order fixes this element's position in the type's sequence. Once any member carries
        ''' Order, XmlSerializer requires it on every serialized member, so each new property needs
        ''' its own number. IsNullable makes a Nothing string go out as an element marked xsi:nil
        ''' rather than being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ApiType() As String
            Get
                ' Getters return the stored field directly, so reading a property never raises a
                ' notification and never changes a Specified flag.
                Return Me.apiTypeField
            End Get
            Set
                ' The field is written before the notification is raised, so a listener that reads
                ' ApiType from its handler already sees the new value.
                Me.apiTypeField = value
                ' The string must match the property name exactly, or listeners that watch it by
                ' name miss the change.
                Me.RaisePropertyChanged("ApiType")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places ApiVersion right after ApiType in the element sequence. Renumbering moves
        ''' the element within the XML this type writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ApiVersion() As String
            Get
                Return Me.apiVersionField
            End Get
            Set
                Me.apiVersionField = value
                ' A setter copied to make a new property needs this name edited too, or the change
                ' is reported under the wrong property.
                Me.RaisePropertyChanged("ApiVersion")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the property name is also the XML element name. Renaming the
        ''' property renames the element and breaks the match with the service's schema.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Application() As String
            Get
                Return Me.applicationField
            End Get
            Set
                Me.applicationField = value
                Me.RaisePropertyChanged("Application")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Browser() As String
            Get
                Return Me.browserField
            End Get
            Set
                Me.browserField = value
                Me.RaisePropertyChanged("Browser")
            End Set
        End Property
        
        ''' <summary>
        ''' ClientVersion keeps Order 4, between Browser and LoginTime. A member inserted here needs
        ''' an unused number that puts it in its intended place.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ClientVersion() As String
            Get
                Return Me.clientVersionField
            End Get
            Set
                Me.clientVersionField = value
                Me.RaisePropertyChanged("ClientVersion")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning LoginTime does not set LoginTimeSpecified, so a caller who wants the value
        ''' sent must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property LoginTime() As System.Nullable(Of Date)
            Get
                ' Returns the Nullable as stored. An absent or nil element leaves it Nothing, so
                ' callers should check HasValue before reading Value.
                Return Me.loginTimeField
            End Get
            Set
                ' Worked case: setting LoginTime to a Date while LoginTimeSpecified stays False
                ' sends no LoginTime element. Setting the flag True as well sends it as
                ' xs:dateTime, with an offset that depends on the Date's Kind.
                Me.loginTimeField = value
                Me.RaisePropertyChanged("LoginTime")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. It only steers whether LoginTime is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LoginTimeSpecified() As Boolean
            Get
                Return Me.loginTimeFieldSpecified
            End Get
            Set
                ' The flag raises its own notification, separate from LoginTime's, so a caller
                ' that sets both produces two events.
                Me.loginTimeFieldSpecified = value
                Me.RaisePropertyChanged("LoginTimeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property LoginType() As String
            Get
                Return Me.loginTypeField
            End Get
            Set
                Me.loginTypeField = value
                Me.RaisePropertyChanged("LoginType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property LoginUrl() As String
            Get
                Return Me.loginUrlField
            End Get
            Set
                Me.loginUrlField = value
                Me.RaisePropertyChanged("LoginUrl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property Platform() As String
            Get
                Return Me.platformField
            End Get
            Set
                Me.platformField = value
                Me.RaisePropertyChanged("Platform")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as plain text. Nothing here parses it or checks its form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property SourceIp() As String
            Get
                Return Me.sourceIpField
            End Get
            Set
                Me.sourceIpField = value
                Me.RaisePropertyChanged("SourceIp")
            End Set
        End Property
        
        ''' <summary>
        ''' Status is a free string. The type defines no set of allowed values, so any comparison
        ''' against it is up to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        ''' <summary>
        ''' UserId is the last element at Order 11, so a property appended after it would take 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property UserId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                ' Assigning Nothing is allowed here, as in every setter in this file. Because of
                ' IsNullable, it sends UserId as an element marked xsi:nil rather than leaving it
                ' out.
                Me.userIdField = value
                Me.RaisePropertyChanged("UserId")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One sales-lead status value. CreatedDate, IsConverted, IsDefault, LastModifiedDate,
    ''' SortOrder and SystemModstamp each have a Specified flag, and no setter here changes its
    ''' flag. SerializableAttribute lets formatters that copy private fields carry those flags along
    ''' with the values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class LeadStatus
        Inherits sObject
        
        ''' <summary>
        ''' The User object and CreatedById are separate elements. Assigning one leaves the other as
        ''' it was, so the two can disagree.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Paired with createdDateFieldSpecified. The two are stored together but set
        ''' independently.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable(Of Boolean) lets an incoming nil element land here as Nothing instead of False.
        ''' </summary>
        Private isConvertedField As System.Nullable(Of Boolean)
        
        Private isConvertedFieldSpecified As Boolean
        
        Private isDefaultField As System.Nullable(Of Boolean)
        
        Private isDefaultFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like CreatedBy, this object and LastModifiedById are filled and sent independently.
        ''' </summary>
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Along with the two Id strings, this is one of the three string fields in this class.
        ''' Like them, it has no Specified flag.
        ''' </summary>
        Private masterLabelField As String
        
        ''' <summary>
        ''' Nullable(Of Integer) accepts the full Int32 range. Nothing here limits the values or
        ''' checks that they are unique across statuses.
        ''' </summary>
        Private sortOrderField As System.Nullable(Of Integer)
        
        Private sortOrderFieldSpecified As Boolean
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested User is written as a child element through User's own mapping. No Specified
        ''' flag can hide it, so a Nothing CreatedBy still appears, marked xsi:nil.
        ''' </summary>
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
                ' Returns only what was last assigned or read, with no lookup through CreatedBy.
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
                ' Storing a date here does not turn on CreatedDateSpecified. A record read with
                ' this element present already has the flag set, but one built in code does not.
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
                ' Setting this True while CreatedDate is Nothing sends a CreatedDate element
                ' marked xsi:nil.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable(Of Boolean) has three states: True, False and Nothing. While
        ''' IsConvertedSpecified is False, none of them is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property IsConverted() As System.Nullable(Of Boolean)
            Get
                Return Me.isConvertedField
            End Get
            Set
                ' Assigning False stores False, not Nothing. Only an explicit Nothing or a nil
                ' element leaves the value unset.
                Me.isConvertedField = value
                Me.RaisePropertyChanged("IsConverted")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsConvertedSpecified() As Boolean
            Get
                Return Me.isConvertedFieldSpecified
            End Get
            Set
                ' Clearing this flag leaves IsConverted out of outgoing XML while its value stays
                ' in memory.
                Me.isConvertedFieldSpecified = value
                Me.RaisePropertyChanged("IsConvertedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property IsDefault() As System.Nullable(Of Boolean)
            Get
                Return Me.isDefaultField
            End Get
            Set
                ' Follows the same three-state rule as IsConverted, with its own flag,
                ' IsDefaultSpecified.
                Me.isDefaultField = value
                Me.RaisePropertyChanged("IsDefault")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsDefaultSpecified() As Boolean
            Get
                Return Me.isDefaultFieldSpecified
            End Get
            Set
                ' Each Specified flag covers only its own property. Setting this one does not
                ' affect IsConvertedSpecified or any other.
                Me.isDefaultFieldSpecified = value
                Me.RaisePropertyChanged("IsDefaultSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                ' Replaces the whole User reference. The previous object is not modified or
                ' notified.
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
                ' Not derived from LastModifiedBy. Whatever string is assigned is what gets
                ' written.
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
                ' LastModifiedDate needs LastModifiedDateSpecified set to True before it is
                ' written, the same as CreatedDate and SystemModstamp.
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
        Public Property MasterLabel() As String
            Get
                Return Me.masterLabelField
            End Get
            Set
                ' MasterLabel sits at Order 8, between the last-modified elements and SortOrder.
                Me.masterLabelField = value
                Me.RaisePropertyChanged("MasterLabel")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: SortOrder = 3 with SortOrderSpecified = True writes an element holding 3.
        ''' SortOrder = 3 with the flag False writes nothing. SortOrder = Nothing with the flag True
        ''' writes an element marked xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property SortOrder() As System.Nullable(Of Integer)
            Get
                Return Me.sortOrderField
            End Get
            Set
                ' A negative or zero value is stored as given. No check here rejects it.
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
                ' Worked case: after reading an element holding 5, SortOrder is 5 and this flag is
                ' True, so writing the same object sends 5 back.
                Me.sortOrderFieldSpecified = value
                Me.RaisePropertyChanged("SortOrderSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                ' SystemModstamp is written at Order 10, the last element of LeadStatus.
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
                ' Clearing this flag before a write leaves SystemModstamp out, even on an object
                ' read with the element present.
                Me.systemModstampFieldSpecified = value
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One lead sharing record. Lead and LeadId, like LastModifiedBy and LastModifiedById, are
    ''' separate elements that the setters never keep in step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class LeadShare
        Inherits sObject
        
        ''' <summary>
        ''' Three-state, like LeadStatus.IsConverted. Nothing with the flag True goes out as nil,
        ''' and Nothing with the flag False is not written at all.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Controls whether IsDeleted is written. It stays False until set here or until an
        ''' incoming IsDeleted element is read.
        ''' </summary>
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like every reference-typed field in this file, this stays Nothing until set or read, and
        ''' a Nothing value is written as nil.
        ''' </summary>
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a whole nested Lead, which is written as a child element through Lead's own
        ''' mapping.
        ''' </summary>
        Private leadField As Lead
        
        ''' <summary>
        ''' Free text. The class does not restrict it to any set of access levels.
        ''' </summary>
        Private leadAccessLevelField As String
        
        Private leadIdField As String
        
        Private rowCauseField As String
        
        ''' <summary>
        ''' A single string serves for both user and group ids. Nothing here records which kind it
        ''' holds.
        ''' </summary>
        Private userOrGroupIdField As String
        
        ''' <summary>
        ''' Order numbering restarts at 0 in each class, because it only ranks elements within this
        ''' type. It has no bearing on LoginHistory or LeadStatus.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.isDeletedField
            End Get
            Set
                ' Storing a value does not set IsDeletedSpecified. Both must be set for IsDeleted
                ' to be sent.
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
                ' The flag notification is raised separately from IsDeleted's, under the name
                ' IsDeletedSpecified.
                Me.isDeletedFieldSpecified = value
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                ' Changing LastModifiedBy leaves LastModifiedById as it was.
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
                ' LastModifiedDate is written only while LastModifiedDateSpecified is True. The
                ' flag keeps its state between writes until it is changed.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Lead() As Lead
            Get
                Return Me.leadField
            End Get
            Set
                ' Assigning a Lead leaves LeadId unchanged, and assigning Nothing sends a nil Lead
                ' element.
                Me.leadField = value
                Me.RaisePropertyChanged("Lead")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property LeadAccessLevel() As String
            Get
                Return Me.leadAccessLevelField
            End Get
            Set
                ' Stores the level string without checking it. Any value reaches the XML as given.
                Me.leadAccessLevelField = value
                Me.RaisePropertyChanged("LeadAccessLevel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property LeadId() As String
            Get
                Return Me.leadIdField
            End Get
            Set
                ' LeadId is written at Order 6, after LeadAccessLevel, whether or not Lead is set.
                Me.leadIdField = value
                Me.RaisePropertyChanged("LeadId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property RowCause() As String
            Get
                Return Me.rowCauseField
            End Get
            Set
                ' RowCause is stored and sent as given. The class never computes it.
                Me.rowCauseField = value
                Me.RaisePropertyChanged("RowCause")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property UserOrGroupId() As String
            Get
                Return Me.userOrGroupIdField
            End Get
            Set
                ' This is the last setter of LeadShare. UserOrGroupId holds Order 8, so a property
                ' added after it would take 9.
                Me.userOrGroupIdField = value
                Me.RaisePropertyChanged("UserOrGroupId")
            End Set
        End Property
    End Class
    
End Namespace
