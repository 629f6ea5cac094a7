' Represents one document record as a SOAP data contract that XmlSerializer reads and writes,
' extending sObject with 27 element properties written in a fixed order from Author (0) to Url
' (26). Each property is a plain get/set over a private backing field, and each setter stores the
' value first and then passes the property's own name to the inherited RaisePropertyChanged. Every
' Nullable value-typed property is paired with an XmlIgnore'd ...Specified Boolean that the
' serializer consults. No setter touches those flags, so callers must set them separately from the
' values.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization


''' <summary>
''' The XmlType namespace puts every element of this type into the enterprise sobject namespace, and
''' XmlSerializer writes the inherited sObject members before the elements declared here.
''' DebuggerStepThrough makes the debugger step over these one-line accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Document
    Inherits sObject
    
    ''' <summary>
    ''' Reference-typed fields such as this one hold a related record nested inside the element,
    ''' while the matching ...Id string field holds only its key; the two are stored and serialized
    ''' independently, so setting one never fills in or clears the other.
    ''' </summary>
    Private authorField As User
    
    Private authorIdField As String
    
    ''' <summary>
    ''' Raw content bytes, kept as given; the Body property maps them to base64 text in the XML.
    ''' </summary>
    Private bodyField As Byte()
    
    ''' <summary>
    ''' Each Nullable field like this one is read together with its ...FieldSpecified partner below:
    ''' the value says what to write, the flag says whether to write anything at all.
    ''' </summary>
    Private bodyLengthField As System.Nullable(Of Integer)
    
    Private bodyLengthFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private developerNameField As String
    
    ''' <summary>
    ''' Holds a Folder instance even though the class also has a property named Folder; VB resolves
    ''' the As Folder clauses to the type, not the property.
    ''' </summary>
    Private folderField As Folder
    
    Private folderIdField As String
    
    Private isBodySearchableField As System.Nullable(Of Boolean)
    
    Private isBodySearchableFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isInternalUseOnlyField As System.Nullable(Of Boolean)
    
    Private isInternalUseOnlyFieldSpecified As Boolean
    
    Private isPublicField As System.Nullable(Of Boolean)
    
    Private isPublicFieldSpecified As Boolean
    
    Private keywordsField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private typeField As String
    
    Private urlField As String
    
    ''' <summary>
    ''' IsNullable:=true means a Nothing author is still written as an empty element marked
    ''' xsi:nil="true" rather than being left out, and such an element reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Author() As User
        Get
            Return Me.authorField
        End Get
        Set
            Me.authorField = value
            ' Notification comes after the assignment so a handler that reads Author sees the new
            ' value; there is no equality check, so assigning the same object again still raises
            ' the event.
            Me.RaisePropertyChanged("Author")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AuthorId() As String
        Get
            Return Me.authorIdField
        End Get
        Set
            Me.authorIdField = value
            Me.RaisePropertyChanged("AuthorId")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType base64Binary makes XmlSerializer encode the byte array as base64 text on write and
    ''' decode it on read; a Nothing array follows the IsNullable rule and becomes an xsi:nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
    Public Property Body() As Byte()
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this alone does not get it sent: with BodyLength = 42 and BodyLengthSpecified left
    ''' False the element is omitted, and only after BodyLengthSpecified = True is
    ''' &lt;BodyLength&gt;42&lt;/BodyLength&gt; written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property BodyLength() As System.Nullable(Of Integer)
        Get
            Return Me.bodyLengthField
        End Get
        Set
            Me.bodyLengthField = value
            Me.RaisePropertyChanged("BodyLength")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer treats a Boolean named &lt;member&gt;Specified as the on/off switch for that
    ''' member, and XmlIgnore keeps the switch itself out of the XML; on reading, the serializer
    ''' sets it True when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BodyLengthSpecified() As Boolean
        Get
            Return Me.bodyLengthFieldSpecified
        End Get
        Set
            Me.bodyLengthFieldSpecified = value
            ' Flag changes raise notifications too, using the flag's own property name, so
            ' listeners can track whether a value will be sent.
            Me.RaisePropertyChanged("BodyLengthSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
            Me.RaisePropertyChanged("ContentType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    ''' A Date value is written as xsd:dateTime; when CreatedDateSpecified is True but the value is
    ''' Nothing, an xsi:nil element is written instead of leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' String properties have no Specified partner: Nothing always produces an xsi:nil element,
    ''' while an empty string produces an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
            Me.RaisePropertyChanged("DeveloperName")
        End Set
    End Property
    
    ''' <summary>
    ''' Nested folder record, serialized with the Folder type's own members inside this element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Folder() As Folder
        Get
            Return Me.folderField
        End Get
        Set
            Me.folderField = value
            Me.RaisePropertyChanged("Folder")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property FolderId() As String
        Get
            Return Me.folderIdField
        End Get
        Set
            Me.folderIdField = value
            Me.RaisePropertyChanged("FolderId")
        End Set
    End Property
    
    ''' <summary>
    ''' The Nullable Boolean allows three outcomes on write: omitted (Specified False), xsi:nil
    ''' (Specified True, value Nothing), or true/false (Specified True with a value).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property IsBodySearchable() As System.Nullable(Of Boolean)
        Get
            Return Me.isBodySearchableField
        End Get
        Set
            Me.isBodySearchableField = value
            Me.RaisePropertyChanged("IsBodySearchable")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsBodySearchableSpecified() As Boolean
        Get
            Return Me.isBodySearchableFieldSpecified
        End Get
        Set
            Me.isBodySearchableFieldSpecified = value
            Me.RaisePropertyChanged("IsBodySearchableSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same value-plus-Specified handling as IsBodySearchable; reading an incoming record sets both
    ''' the value and IsDeletedSpecified when the element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property IsInternalUseOnly() As System.Nullable(Of Boolean)
        Get
            Return Me.isInternalUseOnlyField
        End Get
        Set
            Me.isInternalUseOnlyField = value
            Me.RaisePropertyChanged("IsInternalUseOnly")
        End Set
    End Property
    
    ''' <summary>
    ''' Changing this flag changes only whether IsInternalUseOnly is written, not the stored value,
    ''' so a value can persist unsent while the flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsInternalUseOnlySpecified() As Boolean
        Get
            Return Me.isInternalUseOnlyFieldSpecified
        End Get
        Set
            Me.isInternalUseOnlyFieldSpecified = value
            Me.RaisePropertyChanged("IsInternalUseOnlySpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property IsPublic() As System.Nullable(Of Boolean)
        Get
            Return Me.isPublicField
        End Get
        Set
            Me.isPublicField = value
            Me.RaisePropertyChanged("IsPublic")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPublicSpecified() As Boolean
        Get
            Return Me.isPublicFieldSpecified
        End Get
        Set
            Me.isPublicFieldSpecified = value
            Me.RaisePropertyChanged("IsPublicSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property Keywords() As String
        Get
            Return Me.keywordsField
        End Get
        Set
            Me.keywordsField = value
            Me.RaisePropertyChanged("Keywords")
        End Set
    End Property
    
    ''' <summary>
    ''' The nested user and LastModifiedById below are separate elements; keeping them consistent is
    ''' left to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    ''' Must be True for LastModifiedDate to reach the XML, following the same rule as
    ''' BodyLengthSpecified.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
            Me.RaisePropertyChanged("LastReferencedDate")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' LastViewedDate and LastReferencedDate each carry their own Specified flag, so sending one
    ''' does not send the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
            Me.RaisePropertyChanged("LastViewedDate")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' The Order values must stay unique and match the schema's element sequence; once any element
    ''' here uses Order, XmlSerializer requires Order on every element member of the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    ''' <summary>
    ''' Same Specified rule as the other dates: SystemModstamp is written only when
    ''' SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
    ''' Plain string element at position 25; the property name is used as the element name because
    ''' no ElementName is given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
    
    ''' <summary>
    ''' Url takes the last position, 26, so an element added after it would need Order 27 or a
    ''' renumbering that still follows the schema sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property Url() As String
        Get
            Return Me.urlField
        End Get
        Set
            Me.urlField = value
            Me.RaisePropertyChanged("Url")
        End Set
    End Property
End Class
