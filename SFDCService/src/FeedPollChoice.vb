' Carries one poll choice's data for XmlSerializer, and each property is a direct read and write
' of its private field with no validation. CreatedDate, IsDeleted and Position each pair with an
' XmlIgnore Boolean that the serializer looks up by name. The serializer reads the value and the
' flag together at write time. FeedPollVotes nests a QueryResult, so serializing a choice also
' serializes whatever votes result it holds. Reading XML sets each flag True when its element is
' present, which lets a received choice be resent with the same fields.
Imports System.Xml.Serialization

''' <summary>
''' Poll choice record. CreatedDate, IsDeleted and Position go out only while their Specified flags
''' are True. The String, User and QueryResult properties are always written, with xsi:nil for
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class FeedPollChoice
    Inherits sObject
    
    Private choiceBodyField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedItemIdField As String
    
    Private feedPollVotesField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Starts as Nothing with positionFieldSpecified False, so a new choice sends no Position until
    ''' both are set.
    ''' </summary>
    Private positionField As System.Nullable(Of Integer)
    
    Private positionFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ChoiceBody() As String
        Get
            Return Me.choiceBodyField
        End Get
        Set
            Me.choiceBodyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, the serializer converts a dateTime that carries an offset to local time, so the
    ''' Date returned may show a different clock value from the text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given; nothing here ties it to FeedPollVotes or to any item object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedItemId() As String
        Get
            Return Me.feedItemIdField
        End Get
        Set
            Me.feedItemIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The nested QueryResult is written as a single child element. When it is Nothing, an xsi:nil
    ''' element is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedPollVotes() As QueryResult
        Get
            Return Me.feedPollVotesField
        End Get
        Set
            Me.feedPollVotesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of the other two flags, so setting it does not cause CreatedDate or Position to
    ''' be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Position 0 with PositionSpecified True is sent as 0. A False flag leaves the element out
    ''' entirely, whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Position() As System.Nullable(Of Integer)
        Get
            Return Me.positionField
        End Get
        Set
            Me.positionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: Position = Nothing with this flag True writes an xsi:nil Position element, while
    ''' the flag False writes none, so the serializer needs this flag apart from the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PositionSpecified() As Boolean
        Get
            Return Me.positionFieldSpecified
        End Get
        Set
            Me.positionFieldSpecified = value
        End Set
    End Property
End Class
