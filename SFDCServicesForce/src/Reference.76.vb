' Declares the message contracts and XML data types for four wrapped SOAP operations: upsert,
' merge, delete and undelete. Each request class puts its headers in public fields marked as SOAP
' headers and its payload in ordered body members, all inside a wrapper element in the
' urn:enterprise.soap.sforce.com namespace. Each response class has a DebuggingInfo header, a
' LimitInfoHeader array and a result array of per-record outcome objects. The MergeRequest,
' MergeResult, UserTerritoryDeleteHeader, DeleteResult and UndeleteResult types are XmlSerializer
' classes whose setters store the value and then raise PropertyChanged. A caller fills a request,
' sends it through a WCF channel and reads the matching response, with no shared state between
' these classes.
Option Strict On
Option Explicit On



''' <summary>
''' Message contract for the upsert call. IsWrapped:=true puts the body members inside one "upsert"
''' element. Each field marked MessageHeaderAttribute becomes its own SOAP header element in the
''' same namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="upsert", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class upsertRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public AssignmentRuleHeader As AssignmentRuleHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public MruHeader As MruHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public StreamingEnabledHeader As StreamingEnabledHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public AllOrNoneHeader As AllOrNoneHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingHeader As DebuggingHeader
    
    ''' <summary>
    ''' The header is serialized as a container holding one "packageVersions" child per array entry.
    ''' With IsNullable:=false, a Nothing entry gets no xsi:nil placeholder element.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public EmailHeader As EmailHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public OwnerChangeOptions As OwnerChangeOptions
    
    ''' <summary>
    ''' Order:=0 makes this the first element in the wrapper, ahead of sObjects (Order:=1). Changing
    ''' either Order value reorders the body on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public externalIDFieldName As String
    
    ''' <summary>
    ''' XmlElementAttribute flattens the array, so entries appear as repeated sibling "sObjects"
    ''' elements with no enclosing list element. For example, three objects give three consecutive
    ''' sObjects elements after externalIDFieldName.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute("sObjects")>  _
    Public sObjects() As sObject
    
    ''' <summary>
    ''' Lets a caller create an empty message and set only the headers it needs. Every field left
    ''' unset stays Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name, in declaration order. Arrays are
    ''' reference types, so the caller's PackageVersionHeader and sObjects arrays are stored as they
    ''' are. Changing their entries before sending changes the message.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AssignmentRuleHeader As AssignmentRuleHeader, ByVal MruHeader As MruHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal AllOrNoneHeader As AllOrNoneHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal EmailHeader As EmailHeader, ByVal OwnerChangeOptions As OwnerChangeOptions, ByVal externalIDFieldName As String, ByVal sObjects() As sObject)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.AssignmentRuleHeader = AssignmentRuleHeader
        Me.MruHeader = MruHeader
        Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
        Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
        Me.StreamingEnabledHeader = StreamingEnabledHeader
        Me.AllOrNoneHeader = AllOrNoneHeader
        Me.DebuggingHeader = DebuggingHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.EmailHeader = EmailHeader
        Me.OwnerChangeOptions = OwnerChangeOptions
        Me.externalIDFieldName = externalIDFieldName
        Me.sObjects = sObjects
    End Sub
End Class

''' <summary>
''' Reply contract for upsert. The body is unwrapped from the "upsertResponse" element, and
''' DebuggingInfo and LimitInfoHeader are read from the SOAP headers.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="upsertResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class upsertResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingInfo As DebuggingInfo
    
    ''' <summary>
    ''' A header whose children are repeated "limitInfo" elements. Each child is read into one
    ''' LimitInfo entry of the array.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Repeated "result" elements in the wrapper are collected into this array, one UpsertResult
    ''' per element, in the order they appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("result"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result() As UpsertResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets all three members at once. It takes no copies, so the arrays passed in are the ones
    ''' exposed.
    ''' </summary>
    Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As UpsertResult)
        MyBase.New
        Me.DebuggingInfo = DebuggingInfo
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Data type for one merge unit: a master record plus the ids of the records to merge into it. It
''' is sent as an element of mergeRequest1.request. XmlSerializer reads and writes it through the
''' public properties, in the Order given on each.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Class MergeRequest
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for masterRecord. It is only changed through the property setter, so every
    ''' change raises PropertyChanged.
    ''' </summary>
    Private masterRecordField As sObject
    
    Private recordToMergeIdsField() As String
    
    ''' <summary>
    ''' Serialized first (Order:=0), ahead of the recordToMergeIds list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property masterRecord() As sObject
        Get
            Return Me.masterRecordField
        End Get
        Set
            ' The field is assigned before the event is raised, so handlers reading masterRecord
            ' see the new value. The event fires on every set, even when the value is unchanged.
            Me.masterRecordField = value
            Me.RaisePropertyChanged("masterRecord")
        End Set
    End Property
    
    ''' <summary>
    ''' With a flat XmlElementAttribute, each id is written as its own "recordToMergeIds" element
    ''' after masterRecord. A Nothing array writes no elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("recordToMergeIds", Order:=1)>  _
    Public Property recordToMergeIds() As String()
        Get
            Return Me.recordToMergeIdsField
        End Get
        Set
            Me.recordToMergeIdsField = value
            Me.RaisePropertyChanged("recordToMergeIds")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by every property setter in this class with the property's name. It is also raised
    ''' while XmlSerializer fills a new instance, since deserialization goes through the setters.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by the setters after they store the new value. PropertyChangedEvent is the hidden
    ''' backing delegate that VB declares for the PropertyChanged event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Reads the delegate once into a local. If the last handler is removed between the check
        ' and the call, the invoke still uses a non-Nothing delegate.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, and the method returns without doing
        ' anything.
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Outcome of one merge unit, returned in mergeResponse.result. XmlSerializer fills it from
''' elements in the order errors, id, mergedRecordIds, success, updatedRelatedIds.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Class MergeResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for errors. It stays Nothing when the reply has no "errors" elements.
    ''' </summary>
    Private errorsField() As [Error]
    
    Private idField As String
    
    Private mergedRecordIdsField() As String
    
    ''' <summary>
    ''' A Boolean field defaults to False. A reply that omits the success element therefore reads as
    ''' not successful.
    ''' </summary>
    Private successField As Boolean
    
    Private updatedRelatedIdsField() As String
    
    ''' <summary>
    ''' Flat list: every "errors" element becomes one [Error] entry. Brackets are needed because
    ''' Error is a VB keyword.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
            Me.RaisePropertyChanged("errors")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true writes a Nothing id as an element with xsi:nil="true" rather than leaving
    ''' it out, and reads such an element back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated "mergedRecordIds" elements collected in document order. This property is serialized
    ''' third (Order:=2).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("mergedRecordIds", Order:=2)>  _
    Public Property mergedRecordIds() As String()
        Get
            Return Me.mergedRecordIdsField
        End Get
        Set
            Me.mergedRecordIdsField = value
            Me.RaisePropertyChanged("mergedRecordIds")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            Me.RaisePropertyChanged("success")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the type (Order:=4). Each "updatedRelatedIds" element adds one string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("updatedRelatedIds", Order:=4)>  _
    Public Property updatedRelatedIds() As String()
        Get
            Return Me.updatedRelatedIdsField
        End Get
        Set
            Me.updatedRelatedIdsField = value
            Me.RaisePropertyChanged("updatedRelatedIds")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same pattern as in MergeRequest. The delegate is copied to a local, then invoked only if it
    ''' is not Nothing, with this instance as sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Message contract for the merge call, wrapped in a "merge" element. VB identifiers are not
''' case-sensitive, so the name mergeRequest would clash with the MergeRequest data class. Compared
''' with upsertRequest, this contract has no AllOrNoneHeader or OwnerChangeOptions header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="merge", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class mergeRequest1
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public AssignmentRuleHeader As AssignmentRuleHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public MruHeader As MruHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public StreamingEnabledHeader As StreamingEnabledHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingHeader As DebuggingHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public EmailHeader As EmailHeader
    
    ''' <summary>
    ''' The only body member. Each MergeRequest in the array is written as a separate "request"
    ''' element inside the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("request")>  _
    Public request() As MergeRequest
    
    ''' <summary>
    ''' Creates an empty merge message. Every header and request stay Nothing until set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns every header and the request array from the arguments. Argument order follows the
    ''' field declarations, not the wire order.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AssignmentRuleHeader As AssignmentRuleHeader, ByVal MruHeader As MruHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal EmailHeader As EmailHeader, ByVal request() As MergeRequest)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.AssignmentRuleHeader = AssignmentRuleHeader
        Me.MruHeader = MruHeader
        Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
        Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
        Me.StreamingEnabledHeader = StreamingEnabledHeader
        Me.DebuggingHeader = DebuggingHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.EmailHeader = EmailHeader
        Me.request = request
    End Sub
End Class

''' <summary>
''' Reply contract for merge. The "mergeResponse" wrapper holds repeated "result" elements, each
''' read into a MergeResult.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="mergeResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class mergeResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingInfo As DebuggingInfo
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Flattened array: each "result" element becomes one MergeResult, kept in the order received.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("result"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result() As MergeResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the two headers and the result array as given, without copying.
    ''' </summary>
    Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As MergeResult)
        MyBase.New
        Me.DebuggingInfo = DebuggingInfo
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Header type sent with deleteRequest. AnonymousType:=true makes XmlSerializer treat it as an
''' inline schema type with no named type of its own. Its setter raises PropertyChanged like the
''' other data classes.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UserTerritoryDeleteHeader
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private transferToUserIdField As String
    
    ''' <summary>
    ''' IsNullable:=true sends a Nothing transferToUserId as an explicit xsi:nil element instead of
    ''' leaving it out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property transferToUserId() As String
        Get
            Return Me.transferToUserIdField
        End Get
        Set
            Me.transferToUserIdField = value
            Me.RaisePropertyChanged("transferToUserId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged only when a handler is attached. It works from a local copy of the
    ''' delegate, so the null check and the call use the same reference.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Per-id outcome of a delete call, returned in deleteResponse.result. It has the same three
''' members as UndeleteResult, but its errors list is declared nullable.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Class DeleteResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private errorsField() As [Error]
    
    Private idField As String
    
    Private successField As Boolean
    
    ''' <summary>
    ''' Unlike UndeleteResult.errors, IsNullable:=true here lets a Nothing entry in the array be
    ''' written as an xsi:nil "errors" element instead of being skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors", IsNullable:=true, Order:=0)>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
            Me.RaisePropertyChanged("errors")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element (Order:=2). If it is missing from the reply, it keeps the Boolean default of
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            Me.RaisePropertyChanged("success")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Invoked after each setter stores its value. Without subscribers nothing happens; otherwise
    ''' handlers receive this instance and the property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Message contract for the delete call, wrapped in "delete". Of the four request contracts here,
''' it is the only one with a UserTerritoryDeleteHeader.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="delete", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class deleteRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public UserTerritoryDeleteHeader As UserTerritoryDeleteHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public EmailHeader As EmailHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public StreamingEnabledHeader As StreamingEnabledHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public AllOrNoneHeader As AllOrNoneHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingHeader As DebuggingHeader
    
    ''' <summary>
    ''' Ids to delete, written as repeated "ids" elements. An empty array sends a wrapper with no
    ''' ids, and Nothing sends none either.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ids")>  _
    Public ids() As String
    
    ''' <summary>
    ''' Empty message. A caller sets SessionHeader and ids at minimum before use, and any header
    ''' left as Nothing is not filled.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order here puts PackageVersionHeader second, unlike upsertRequest. Callers
    ''' passing arguments by position must match this signature exactly.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal UserTerritoryDeleteHeader As UserTerritoryDeleteHeader, ByVal EmailHeader As EmailHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal AllOrNoneHeader As AllOrNoneHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal ids() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.UserTerritoryDeleteHeader = UserTerritoryDeleteHeader
        Me.EmailHeader = EmailHeader
        Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
        Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
        Me.StreamingEnabledHeader = StreamingEnabledHeader
        Me.AllOrNoneHeader = AllOrNoneHeader
        Me.DebuggingHeader = DebuggingHeader
        Me.ids = ids
    End Sub
End Class

''' <summary>
''' Reply contract for delete. Its "result" elements are read into DeleteResult entries.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="deleteResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class deleteResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingInfo As DebuggingInfo
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' One DeleteResult per "result" element, in the order the reply lists them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("result"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result() As DeleteResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps references to the given header objects and result array.
    ''' </summary>
    Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DeleteResult)
        MyBase.New
        Me.DebuggingInfo = DebuggingInfo
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Per-id outcome of an undelete call. Its layout matches DeleteResult, except that errors has no
''' IsNullable setting.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Public Class UndeleteResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private errorsField() As [Error]
    
    Private idField As String
    
    Private successField As Boolean
    
    ''' <summary>
    ''' Without IsNullable, a Nothing entry in this array is left out when serialized rather than
    ''' written as an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
            Me.RaisePropertyChanged("errors")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing id round-trips as an xsi:nil element because IsNullable:=true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            Me.RaisePropertyChanged("success")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same guarded invoke as in the other data classes. The copied delegate is checked for Nothing
    ''' before PropertyChangedEventArgs is built.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Message contract for the undelete call, wrapped in "undelete". Its headers are a subset of
''' deleteRequest's, with no UserTerritoryDeleteHeader or EmailHeader.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="undelete", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class undeleteRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public StreamingEnabledHeader As StreamingEnabledHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public AllOrNoneHeader As AllOrNoneHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingHeader As DebuggingHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' Ids to restore, serialized as repeated "ids" elements, the sole body member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ids")>  _
    Public ids() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' PackageVersionHeader is the second-to-last argument here, unlike in deleteRequest.
    ''' Positional callers must follow this signature.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal AllOrNoneHeader As AllOrNoneHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal ids() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
        Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
        Me.StreamingEnabledHeader = StreamingEnabledHeader
        Me.AllOrNoneHeader = AllOrNoneHeader
        Me.DebuggingHeader = DebuggingHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.ids = ids
    End Sub
End Class

''' <summary>
''' Reply contract for undelete. Repeated "result" elements become UndeleteResult entries, and the
''' two headers are read as in the other responses.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="undeleteResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class undeleteResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingInfo As DebuggingInfo
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Flattened result list, in reply order. It stays Nothing if the wrapper holds no "result"
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("result"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result() As UndeleteResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given DebuggingInfo, LimitInfoHeader and result array directly on the new
    ''' instance.
    ''' </summary>
    Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As UndeleteResult)
        MyBase.New
        Me.DebuggingInfo = DebuggingInfo
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class
