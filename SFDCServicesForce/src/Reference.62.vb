Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ChatterActivity
    Inherits sObject
    
    ''' <summary>
    ''' Backing store for CommentCount. Nothing here is distinct from zero, and whether the element
    ''' is sent at all is decided separately by commentCountFieldSpecified.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)
    
    Private commentReceivedCountField As System.Nullable(Of Integer)
    
    Private influenceRawRankField As System.Nullable(Of Integer)
    
    Private likeReceivedCountField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' ParentId is a String, so it has no Specified companion. Because IsNullable is true, a
    ''' Nothing value is written as an element marked xsi:nil rather than being left out.
    ''' </summary>
    Private parentIdField As String
    
    Private postCountField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nullable Date paired with systemModstampFieldSpecified, declared near the end of the class.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CommentCount() As System.Nullable(Of Integer)
        Get
            ' Returns the stored value without looking at CommentCountSpecified. After
            ' deserialization, the Specified flag, not this value, records whether the element
            ' appeared.
            Return Me.commentCountField
        End Get
        Set
            ' Storing the value leaves commentCountFieldSpecified untouched. A caller that sets
            ' CommentCount = 5 but leaves CommentCountSpecified False gets no CommentCount element
            ' in the serialized output, so both must be set.
            Me.commentCountField = value
            ' Runs after the field is written, so a handler that reads CommentCount sees the new
            ' value. The string is not checked against the property, so it must match the property
            ' name exactly.
            Me.RaisePropertyChanged("CommentCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            ' XmlSerializer treats a Boolean property named after a member plus "Specified" as
            ' that member's presence flag. False on writing omits the CommentCount element
            ' entirely, and on reading the serializer sets it True when the element appears.
            Return Me.commentCountFieldSpecified
        End Get
        Set
            ' Changing the flag raises its own notification, separate from the one raised for
            ' CommentCount.
            Me.commentCountFieldSpecified = value
            Me.RaisePropertyChanged("CommentCountSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CommentReceivedCount() As System.Nullable(Of Integer)
        Get
            Return Me.commentReceivedCountField
        End Get
        Set
            ' As with CommentCount, assigning here leaves CommentReceivedCountSpecified unchanged;
            ' set both before serializing or the element is dropped.
            Me.commentReceivedCountField = value
            Me.RaisePropertyChanged("CommentReceivedCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentReceivedCountSpecified() As Boolean
        Get
            Return Me.commentReceivedCountFieldSpecified
        End Get
        Set
            ' Must be True for CommentReceivedCount to reach the XML output, even when that value
            ' is non-Nothing.
            Me.commentReceivedCountFieldSpecified = value
            Me.RaisePropertyChanged("CommentReceivedCountSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property InfluenceRawRank() As System.Nullable(Of Integer)
        Get
            Return Me.influenceRawRankField
        End Get
        Set
            ' Stores the rank as given with no range check; any Integer, including negatives, is
            ' accepted and serialized.
            Me.influenceRawRankField = value
            Me.RaisePropertyChanged("InfluenceRawRank")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InfluenceRawRankSpecified() As Boolean
        Get
            Return Me.influenceRawRankFieldSpecified
        End Get
        Set
            ' If this is True while InfluenceRawRank is still Nothing, an InfluenceRawRank element
            ' marked xsi:nil is written because IsNullable is true. Leaving it False omits the
            ' element.
            Me.influenceRawRankFieldSpecified = value
            Me.RaisePropertyChanged("InfluenceRawRankSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property LikeReceivedCount() As System.Nullable(Of Integer)
        Get
            Return Me.likeReceivedCountField
        End Get
        Set
            ' Same pattern: the value and LikeReceivedCountSpecified are stored independently and
            ' must agree before serializing.
            Me.likeReceivedCountField = value
            Me.RaisePropertyChanged("LikeReceivedCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LikeReceivedCountSpecified() As Boolean
        Get
            Return Me.likeReceivedCountFieldSpecified
        End Get
        Set
            Me.likeReceivedCountFieldSpecified = value
            Me.RaisePropertyChanged("LikeReceivedCountSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            ' With no presence flag to keep in sync, assigning Nothing here produces a nil
            ' ParentId element on output instead of dropping it.
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property PostCount() As System.Nullable(Of Integer)
        Get
            Return Me.postCountField
        End Get
        Set
            ' Worked cases with PostCountSpecified: False gives no PostCount element whatever this
            ' holds; True with 3 gives <PostCount>3</PostCount>; True with Nothing gives a nil
            ' element.
            Me.postCountField = value
            Me.RaisePropertyChanged("PostCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PostCountSpecified() As Boolean
        Get
            Return Me.postCountFieldSpecified
        End Get
        Set
            ' The serializer sets this True when reading a response that contains PostCount, so
            ' callers can tell an absent element from one that was present.
            Me.postCountFieldSpecified = value
            Me.RaisePropertyChanged("PostCountSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' XmlSerializer writes the Date in xsd:dateTime form, and its Kind controls whether a
            ' time-zone designator is written: Utc adds Z, Local adds an offset, Unspecified adds
            ' none.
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
            ' Must be True for SystemModstamp to be written; the value alone does not cause
            ' output.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flags are private and reached only through the matching ...Specified properties.
    ''' They start False, so a new ChatterActivity serializes none of its value-type elements until
    ''' the flags are set.
    ''' </summary>
    Private commentCountFieldSpecified As Boolean
    
    Private commentReceivedCountFieldSpecified As Boolean
    
    Private influenceRawRankFieldSpecified As Boolean
    
    Private likeReceivedCountFieldSpecified As Boolean
    
    Private postCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Distinct from CategoryNode's field of the same name; each class keeps its own flag.
    ''' </summary>
    Private systemModstampFieldSpecified As Boolean
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CategoryNode
    Inherits sObject
    
    ''' <summary>
    ''' CategoryNode pairs each related User object with its Id string, as in CreatedBy/CreatedById
    ''' and LastModifiedBy/LastModifiedById. The two are stored independently, so setting one never
    ''' updates the other.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private masterLabelField As String
    
    Private parentIdField As String
    
    ''' <summary>
    ''' SortOrder is the only Integer member here and is paired with sortOrderFieldSpecified.
    ''' </summary>
    Private sortOrderField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' SortStyle is a plain String; no set of allowed values is enforced in this class.
    ''' </summary>
    Private sortStyleField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' Holds the User reference as given. Nothing links it to createdByIdField, so the
            ' serialized CreatedBy element and CreatedById can disagree if only one is set.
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
            ' CreatedDateSpecified governs output here exactly as the count flags do in
            ' ChatterActivity.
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
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            ' Like CreatedBy, this reference is independent of LastModifiedById; assigning one
            ' leaves the other as it was.
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            ' MasterLabel is stored unvalidated; Nothing becomes a nil element.
            Me.masterLabelField = value
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            ' ParentId is a String with no link to another CategoryNode object in this class, so
            ' any value is accepted.
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property SortOrder() As System.Nullable(Of Integer)
        Get
            Return Me.sortOrderField
        End Get
        Set
            ' SortOrder = 0 with SortOrderSpecified False sends nothing. With the flag True, it
            ' sends <SortOrder>0</SortOrder>, which a reader can tell apart from a missing
            ' element.
            Me.sortOrderField = value
            Me.RaisePropertyChanged("SortOrder")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortOrderSpecified() As Boolean
        Get
            Return Me.sortOrderFieldSpecified
        End Get
        Set
            ' Set this True whenever SortOrder should be sent; the value setter does not do it.
            Me.sortOrderFieldSpecified = value
            Me.RaisePropertyChanged("SortOrderSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property SortStyle() As String
        Get
            Return Me.sortStyleField
        End Get
        Set
            Me.sortStyleField = value
            Me.RaisePropertyChanged("SortStyle")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    
    ''' <summary>
    ''' Four flags, one for each Nullable member of CategoryNode. All start False.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private sortOrderFieldSpecified As Boolean
    
    Private systemModstampFieldSpecified As Boolean
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CategoryData
    Inherits sObject
    
    ''' <summary>
    ''' CategoryData links a category node and another record purely by Id strings, CategoryNodeId
    ''' and RelatedSobjectId, while its creator and modifier also carry User objects.
    ''' </summary>
    Private categoryNodeIdField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Nullable Boolean gives three values (True, False, Nothing), and IsDeletedSpecified
    ''' separately decides whether the element is written at all.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private relatedSobjectIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CategoryNodeId() As String
        Get
            Return Me.categoryNodeIdField
        End Get
        Set
            Me.categoryNodeIdField = value
            Me.RaisePropertyChanged("CategoryNodeId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' Assigning False here still sends nothing unless IsDeletedSpecified is also True; a
            ' value of False and an omitted element are different on the wire.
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
            ' When reading, a True flag with IsDeleted Nothing means the element arrived marked
            ' nil.
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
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
            ' LastModifiedDate follows the same Date and Specified rules as SystemModstamp.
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
    Public Property RelatedSobjectId() As String
        Get
            Return Me.relatedSobjectIdField
        End Get
        Set
            ' A plain Id string with no object-typed counterpart in CategoryData, so no related
            ' record can be carried inline here.
            Me.relatedSobjectIdField = value
            Me.RaisePropertyChanged("RelatedSobjectId")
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
    
    ''' <summary>
    ''' Flags start False, so a new CategoryData writes none of its dates or IsDeleted until they
    ''' are set.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private systemModstampFieldSpecified As Boolean
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CaseTeamTemplateRecord
    Inherits sObject
    
    ''' <summary>
    ''' CaseTeamTemplateRecord connects a Case and a CaseTeamTemplate, holding each as both an
    ''' object and an Id string.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Case is bracketed because it is a Visual Basic keyword, and the brackets let it serve as a
    ''' type name.
    ''' </summary>
    Private parentField As [Case]
    
    Private parentIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' The TeamTemplate object and teamTemplateIdField are kept separately; populating one leaves
    ''' the other Nothing.
    ''' </summary>
    Private teamTemplateField As CaseTeamTemplate
    
    Private teamTemplateIdField As String
    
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
    Public Property Parent() As [Case]
        Get
            Return Me.parentField
        End Get
        Set
            ' Storing a Case here does not copy its Id into ParentId, so set ParentId yourself if
            ' the Id element is needed.
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            ' Independent of Parent; a Nothing value serializes as a nil ParentId element.
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' Same Date handling as the other SystemModstamp properties; sending it needs
            ' SystemModstampSpecified True.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property TeamTemplate() As CaseTeamTemplate
        Get
            Return Me.teamTemplateField
        End Get
        Set
            ' The TeamTemplate element is written in position 6, before TeamTemplateId, as Order
            ' requires.
            Me.teamTemplateField = value
            Me.RaisePropertyChanged("TeamTemplate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property TeamTemplateId() As String
        Get
            Return Me.teamTemplateIdField
        End Get
        Set
            ' TeamTemplateId comes last in this class's element order, so any new element appended
            ' to the schema sequence would need Order 8 or higher.
            Me.teamTemplateIdField = value
            Me.RaisePropertyChanged("TeamTemplateId")
        End Set
    End Property
    
    ''' <summary>
    ''' This class has only two presence flags because CreatedDate and SystemModstamp are its only
    ''' value-type members.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private systemModstampFieldSpecified As Boolean
End Class
