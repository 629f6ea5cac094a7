' Holds one solution record as a plain data object that an XmlSerializer maps to and from XML in
' the enterprise sObject namespace, with no logic beyond storing what is assigned. Each public
' property reads and writes exactly one private backing field, and the property name becomes the
' XML element name. Related child collections are held as QueryResult values and related users as
' User objects, kept beside their separate id strings, and nothing here keeps an object and its id
' in step. Value-type fields are Nullable and paired with an XmlIgnore'd Specified flag, which the
' serializer checks before writing the element and sets when it reads one. Option Strict Off
' permits implicit narrowing conversions and late binding throughout this file.
Option Strict Off
Option Explicit On



''' <summary>
''' Serializable lets runtime serializers copy the private fields, and DebuggerStepThrough makes the
''' debugger step over these accessors. XmlType places the type and its child elements in the
''' enterprise namespace, so incoming XML must use that namespace to bind to these properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Solution
    Inherits sObject
    
    ''' <summary>
    ''' Stays Nothing unless the incoming XML carries an ActivityHistories element with content,
    ''' because reference fields start as Nothing; every QueryResult field below behaves the same
    ''' way.
    ''' </summary>
    Private activityHistoriesField As QueryResult
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private caseSolutionsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Holds the related User object apart from createdByIdField, and setting one never updates the
    ''' other, so the two can disagree if only one is assigned.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable so that a missing date can be told apart from DateTime.MinValue instead of being
    ''' silently read as that value.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' The serializer leaves the CreatedDate element out entirely while this flag is False, even
    ''' when createdDateField holds a date.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private eventsField As QueryResult
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' The five Boolean flags below all use the same Nullable-plus-Specified pairing, so even a
    ''' stored value of False reaches the XML only when its Specified flag is True as well.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isHtmlField As System.Nullable(Of Boolean)
    
    Private isHtmlFieldSpecified As Boolean
    
    Private isPublishedField As System.Nullable(Of Boolean)
    
    Private isPublishedFieldSpecified As Boolean
    
    Private isPublishedInPublicKbField As System.Nullable(Of Boolean)
    
    Private isPublishedInPublicKbFieldSpecified As Boolean
    
    Private isReviewedField As System.Nullable(Of Boolean)
    
    Private isReviewedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same split as createdByField: the User object and lastModifiedByIdField are independent, and
    ''' neither is derived from the other.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Example: LastReferencedDate set to a date with LastReferencedDateSpecified left False
    ''' produces no LastReferencedDate element, so the value exists in memory only.
    ''' </summary>
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like the other QueryResult fields, this has no Specified flag, so its presence in the XML
    ''' depends only on whether it is Nothing.
    ''' </summary>
    Private openActivitiesField As QueryResult
    
    Private ownerField As User
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' String fields have no Specified flag: because every property here sets IsNullable to True,
    ''' the element is always written, as an empty xsi:nil element when the value is Nothing.
    ''' </summary>
    Private solutionNameField As String
    
    Private solutionNoteField As String
    
    Private solutionNumberField As String
    
    Private statusField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private tasksField As QueryResult
    
    ''' <summary>
    ''' Example: TimesUsed = 5 with TimesUsedSpecified left False writes no TimesUsed element;
    ''' setting TimesUsedSpecified = True as well writes &lt;TimesUsed&gt;5&lt;/TimesUsed&gt;.
    ''' </summary>
    Private timesUsedField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' If this flag is True while TimesUsed is Nothing, IsNullable makes the serializer write a
    ''' TimesUsed element marked xsi:nil instead of omitting it.
    ''' </summary>
    Private timesUsedFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    Private votesField As QueryResult
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            ' Returns the stored reference itself, so changes made through the returned
            ' QueryResult show up on this Solution and in its next serialization.
            Return Me.activityHistoriesField
        End Get
        Set
            ' Accepts Nothing and performs no validation, so any QueryResult instance is stored
            ' exactly as given.
            Me.activityHistoriesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CaseSolutions() As QueryResult
        Get
            Return Me.caseSolutionsField
        End Get
        Set
            Me.caseSolutionsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            ' Returns Nothing when the XML omitted CreatedBy or marked it xsi:nil, so callers test
            ' for Nothing before reading its members.
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Assigning a date here does not touch CreatedDateSpecified; without that second
            ' assignment the date is never written to XML.
            Me.createdDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' The serializer sets this to True when it reads a CreatedDate element, so after
            ' deserialization it tells whether the XML actually contained the date.
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            ' Returns Nothing rather than False when no IsDeleted value arrived, so callers check
            ' HasValue before reading Value, which throws InvalidOperationException on an empty
            ' Nullable.
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsHtml() As System.Nullable(Of Boolean)
        Get
            Return Me.isHtmlField
        End Get
        Set
            Me.isHtmlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsHtmlSpecified() As Boolean
        Get
            Return Me.isHtmlFieldSpecified
        End Get
        Set
            Me.isHtmlFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsPublished() As System.Nullable(Of Boolean)
        Get
            ' Stored and read independently of IsPublishedInPublicKb; no rule in this class ties
            ' the two flags together.
            Return Me.isPublishedField
        End Get
        Set
            Me.isPublishedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPublishedSpecified() As Boolean
        Get
            Return Me.isPublishedFieldSpecified
        End Get
        Set
            Me.isPublishedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsPublishedInPublicKb() As System.Nullable(Of Boolean)
        Get
            Return Me.isPublishedInPublicKbField
        End Get
        Set
            Me.isPublishedInPublicKbField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPublishedInPublicKbSpecified() As Boolean
        Get
            Return Me.isPublishedInPublicKbFieldSpecified
        End Get
        Set
            Me.isPublishedInPublicKbFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsReviewed() As System.Nullable(Of Boolean)
        Get
            Return Me.isReviewedField
        End Get
        Set
            Me.isReviewedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsReviewedSpecified() As Boolean
        Get
            Return Me.isReviewedFieldSpecified
        End Get
        Set
            Me.isReviewedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Owner() As User
        Get
            ' The Owner object and the OwnerId string are separate fields, so reading Owner after
            ' setting only OwnerId returns whatever object was there before, or Nothing.
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SolutionName() As String
        Get
            Return Me.solutionNameField
        End Get
        Set
            Me.solutionNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SolutionNote() As String
        Get
            Return Me.solutionNoteField
        End Get
        Set
            Me.solutionNoteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SolutionNumber() As String
        Get
            Return Me.solutionNumberField
        End Get
        Set
            Me.solutionNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Status() As String
        Get
            ' A free string: nothing here restricts Status to any particular set of values.
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' False on a newly constructed Solution, so a stamp assigned in code is left out of
            ' the XML until this flag is also set.
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Tasks() As QueryResult
        Get
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TimesUsed() As System.Nullable(Of Integer)
        Get
            Return Me.timesUsedField
        End Get
        Set
            ' Any Integer is accepted, including zero and negative values; no range check happens
            ' here.
            Me.timesUsedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimesUsedSpecified() As Boolean
        Get
            Return Me.timesUsedFieldSpecified
        End Get
        Set
            Me.timesUsedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' Holds a UserRecordAccess object with no Specified flag, so it is written as an
            ' xsi:nil element whenever it is Nothing.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Votes() As QueryResult
        Get
            ' Like every reference-typed property with IsNullable set, Votes is always emitted, so
            ' a serialized Solution includes a Votes element even when no votes were loaded.
            Return Me.votesField
        End Get
        Set
            Me.votesField = value
        End Set
    End Property
End Class
