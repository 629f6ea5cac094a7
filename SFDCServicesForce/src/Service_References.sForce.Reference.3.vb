
''' <summary>
''' Holds the SOAP message shapes and result types for several operations in the
''' urn:enterprise.soap.sforce.com namespace: lead conversion, logout, session invalidation, deleted
''' and updated record listing, the query calls, and search results. Each operation pairs a request
''' class with a response class. The request puts SessionHeader (and, for queries, option headers)
''' into the SOAP header and wraps its remaining fields in a body element named by
''' MessageContractAttribute. The response returns LimitInfoHeader in the header and a result in the
''' body. The result classes only hold data: each setter stores its value and then raises
''' PropertyChanged, and each member's name, namespace and Order fix its place in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="convertLeadResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class convertLeadResponse
    
    ''' <summary>
    ''' Among the response classes here, only this one reads a DebuggingInfo SOAP header. The field
    ''' stays Nothing when the reply carries no such header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingInfo As DebuggingInfo
    
    ''' <summary>
    ''' Sent as a header element whose entries are each written as limitInfo. IsNullable:=false
    ''' means a Nothing entry is not written as an xsi:nil element.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' XmlElementAttribute on an array drops the wrapping element, so the body holds one repeated
    ''' result element per LeadConvertResult. An empty or Nothing array yields no result elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As LeadConvertResult
    
    ''' <summary>
    ''' The messaging layer uses this constructor to create an empty instance and then fills the
    ''' header and body fields from the incoming XML.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arrays are stored by reference, not copied, so later changes the caller makes to their
    ''' elements show through in this message.
    ''' </summary>
    Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As LeadConvertResult)
        MyBase.New
        Me.DebuggingInfo = DebuggingInfo
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' The request side of logout: it has no body members, so the wrapper element named logout goes out
''' empty and the session header is the only data sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="logout", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class logoutRequest
    
    ''' <summary>
    ''' Goes into the SOAP header rather than the body. This is how every request class here
    ''' identifies the session it acts on.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SessionHeader As SessionHeader)
        MyBase.New
        Me.SessionHeader = SessionHeader
    End Sub
End Class

''' <summary>
''' Has no body member, so the reply's logoutResponse wrapper carries nothing. Only the limit header
''' is read back.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="logoutResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class logoutResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
    End Sub
End Class

''' <summary>
''' An XML-serializable result type, not a message contract. Its namespace comes from
''' XmlTypeAttribute, and change notification goes through PropertyChanged so bound views update
''' when values are assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class InvalidateSessionsResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' [Error] is in brackets because Error is a Visual Basic keyword. The brackets make it refer
    ''' to the type of that name.
    ''' </summary>
    Private errorsField() As [Error]
    
    Private successField As Boolean
    
    ''' <summary>
    ''' XmlElementAttribute with a name on an array writes each entry as a repeated errors element
    ''' with no container element. The getter hands out the array itself, so editing its elements
    ''' does not raise PropertyChanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            ' The field is stored before the event is raised, so a handler that reads the property
            ' sees the new value. The event fires on every assignment, even one that repeats the
            ' current value, and that includes assignments made during deserialization.
            Me.errorsField = value
            Me.RaisePropertyChanged("errors")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer rejects a class where only some serialized members carry Order. Any new
    ''' serialized property added here needs an Order value as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
    ''' Backs INotifyPropertyChanged. The XmlSerializer writes only public fields and properties, so
    ''' this event is not part of the XML.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that derived classes can raise the event for their own members. RaiseEvent does
    ''' nothing when no handler is attached, so the event needs no null check.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The request side of invalidateSessions: the session header goes into the SOAP header and the
''' list of session identifiers forms the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="invalidateSessions", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class invalidateSessionsRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' Written as one sessionIds element per string, with no wrapping element. A Nothing or empty
    ''' array sends a body with no identifiers.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("sessionIds")>  _
    Public sessionIds() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal sessionIds() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.sessionIds = sessionIds
    End Sub
End Class

''' <summary>
''' The reply to invalidateSessions: limit information in the header and a flattened array of
''' per-item outcomes in the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="invalidateSessionsResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class invalidateSessionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Each InvalidateSessionsResult pairs an errors array with a success flag. Nothing in this
    ''' code ties an entry to a particular position in the request's sessionIds.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As InvalidateSessionsResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As InvalidateSessionsResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' The result body of getDeleted: the deleted records found, the two dates that bound the reply,
''' and an opaque sforceReserved string. Its four members are written in Order 0 to 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class GetDeletedResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as repeated deletedRecords elements without a container. Each entry holds one
    ''' record's id and its deletedDate.
    ''' </summary>
    Private deletedRecordsField() As DeletedRecord
    
    ''' <summary>
    ''' Date is a value type, so this field holds Date.MinValue until a value is read or assigned.
    ''' That default is also what gets written out if it is serialized unset.
    ''' </summary>
    Private earliestDateAvailableField As Date
    
    Private latestDateCoveredField As Date
    
    ''' <summary>
    ''' Passed through as text. Nothing in this class reads or interprets it.
    ''' </summary>
    Private sforceReservedField As String
    
    <System.Xml.Serialization.XmlElementAttribute("deletedRecords", Order:=0)>  _
    Public Property deletedRecords() As DeletedRecord()
        Get
            Return Me.deletedRecordsField
        End Get
        Set
            Me.deletedRecordsField = value
            Me.RaisePropertyChanged("deletedRecords")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property earliestDateAvailable() As Date
        Get
            Return Me.earliestDateAvailableField
        End Get
        Set
            Me.earliestDateAvailableField = value
            Me.RaisePropertyChanged("earliestDateAvailable")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property latestDateCovered() As Date
        Get
            Return Me.latestDateCoveredField
        End Get
        Set
            Me.latestDateCoveredField = value
            Me.RaisePropertyChanged("latestDateCovered")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property sforceReserved() As String
        Get
            Return Me.sforceReservedField
        End Get
        Set
            Me.sforceReservedField = value
            Me.RaisePropertyChanged("sforceReserved")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One entry in GetDeletedResult.deletedRecords, holding a deletion time (Order 0) and an
''' identifier string (Order 1).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DeletedRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private deletedDateField As Date
    
    Private idField As String
    
    ''' <summary>
    ''' Like the other Date members, this property cannot be Nothing. An element missing from the
    ''' reply leaves Date.MinValue here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property deletedDate() As Date
        Get
            Return Me.deletedDateField
        End Get
        Set
            Me.deletedDateField = value
            Me.RaisePropertyChanged("deletedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The request for getDeleted. It has the same shape as getUpdatedRequest: an object type name and
''' a date range, with only the result type differing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getDeleted", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class getDeletedRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' Sent as the first body element. The type name is passed as text and is not checked here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public sObjectType As String
    
    ''' <summary>
    ''' startDate and endDate are Date values, so both are always present in the body. An unset one
    ''' goes out as Date.MinValue, and this class does not check that startDate comes before
    ''' endDate.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=1)>  _
    Public startDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=2)>  _
    Public endDate As Date
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal sObjectType As String, ByVal startDate As Date, ByVal endDate As Date)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.sObjectType = sObjectType
        Me.startDate = startDate
        Me.endDate = endDate
    End Sub
End Class

''' <summary>
''' Unlike the convertLead and invalidateSessions replies, this body carries one result object
''' rather than an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getDeletedResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class getDeletedResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As GetDeletedResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As GetDeletedResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' The result body of getUpdated. It holds bare id strings instead of DeletedRecord entries and has
''' no earliestDateAvailable, so its Order values run only from 0 to 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class GetUpdatedResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private idsField() As String
    
    Private latestDateCoveredField As Date
    
    Private sforceReservedField As String
    
    ''' <summary>
    ''' Written as repeated ids elements without a container. A Nothing array and an empty array
    ''' both serialize to no elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ids", Order:=0)>  _
    Public Property ids() As String()
        Get
            Return Me.idsField
        End Get
        Set
            Me.idsField = value
            Me.RaisePropertyChanged("ids")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property latestDateCovered() As Date
        Get
            Return Me.latestDateCoveredField
        End Get
        Set
            Me.latestDateCoveredField = value
            Me.RaisePropertyChanged("latestDateCovered")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property sforceReserved() As String
        Get
            Return Me.sforceReservedField
        End Get
        Set
            Me.sforceReservedField = value
            Me.RaisePropertyChanged("sforceReserved")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The request for getUpdated, with the same header and body layout as getDeletedRequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getUpdated", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class getUpdatedRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public sObjectType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=1)>  _
    Public startDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=2)>  _
    Public endDate As Date
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments map one-to-one onto the fields. Because the Date parameters are value types,
    ''' callers must supply actual dates and cannot pass Nothing to mean "unset".
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal sObjectType As String, ByVal startDate As Date, ByVal endDate As Date)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.sObjectType = sObjectType
        Me.startDate = startDate
        Me.endDate = endDate
    End Sub
End Class

''' <summary>
''' The reply to getUpdated: limit information plus a single GetUpdatedResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getUpdatedResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class getUpdatedResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As GetUpdatedResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As GetUpdatedResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' The request for query. It carries the most headers of any request here: session, query options,
''' MruHeader and package versions. Each is an independent SOAP header and may be left Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="query", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class queryRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public QueryOptions As QueryOptions
    
    ''' <summary>
    ''' This header is sent by query only; queryAll and queryMore have no MruHeader member.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public MruHeader As MruHeader
    
    ''' <summary>
    ''' Serialized as a header whose entries are each written as packageVersions. IsNullable:=false
    ''' keeps Nothing entries from being written as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' The query text is the only body element. It is sent as given, with no escaping or validation
    ''' in this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public queryString As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order follows the field order: the four headers first, then the body string.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal QueryOptions As QueryOptions, ByVal MruHeader As MruHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal queryString As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.QueryOptions = QueryOptions
        Me.MruHeader = MruHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.queryString = queryString
    End Sub
End Class

''' <summary>
''' The reply to query. It has the same layout as queryAllResponse and queryMoreResponse, so all
''' three carry a QueryResult in the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="queryResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class queryResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As QueryResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As QueryResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' The request for queryAll. It shares queryRequest's body but takes only the session and
''' query-option headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="queryAll", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class queryAllRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public QueryOptions As QueryOptions
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public queryString As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal QueryOptions As QueryOptions, ByVal queryString As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.QueryOptions = QueryOptions
        Me.queryString = queryString
    End Sub
End Class

''' <summary>
''' The reply to queryAll: limit information and a single QueryResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="queryAllResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class queryAllResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As QueryResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As QueryResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' The request for queryMore. Its body is a queryLocator string instead of query text, alongside
''' the same two headers queryAll uses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="queryMore", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class queryMoreRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public QueryOptions As QueryOptions
    
    ''' <summary>
    ''' Sent as an opaque string. This class neither builds nor parses it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public queryLocator As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal QueryOptions As QueryOptions, ByVal queryLocator As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.QueryOptions = QueryOptions
        Me.queryLocator = queryLocator
    End Sub
End Class

''' <summary>
''' The reply to queryMore. It has the same shape as queryResponse, so paging code can read the
''' result of either call in one way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="queryMoreResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class queryMoreResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As QueryResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As QueryResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' A search result type: a flattened list of SearchRecord entries followed by an opaque
''' sforceReserved string, written in Order 0 and 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SearchResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each entry wraps a single sObject. Replacing an element of this array directly raises no
    ''' PropertyChanged; only assigning the whole array through the property does.
    ''' </summary>
    Private searchRecordsField() As SearchRecord
    
    Private sforceReservedField As String
    
    <System.Xml.Serialization.XmlElementAttribute("searchRecords", Order:=0)>  _
    Public Property searchRecords() As SearchRecord()
        Get
            Return Me.searchRecordsField
        End Get
        Set
            Me.searchRecordsField = value
            Me.RaisePropertyChanged("searchRecords")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property sforceReserved() As String
        Get
            Return Me.sforceReservedField
        End Get
        Set
            Me.sforceReservedField = value
            Me.RaisePropertyChanged("sforceReserved")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps one sObject so that search results can be listed as records without a container per type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SearchRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Typed as sObject, so whatever the serializer reads for this element must map to sObject or a
    ''' type it accepts in its place.
    ''' </summary>
    Private recordField As sObject
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property record() As sObject
        Get
            Return Me.recordField
        End Get
        Set
            ' Assigning a different record raises PropertyChanged for "record". Changes made
            ' inside the sObject itself raise nothing on this wrapper.
            Me.recordField = value
            Me.RaisePropertyChanged("record")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
