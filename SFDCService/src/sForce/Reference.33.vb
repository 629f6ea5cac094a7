' Describes the SOAP messages and payload types for the getDeleted, getUpdated, query, queryAll
' and queryMore operations in the urn:enterprise.soap.sforce.com namespace, plus the payload types
' that hold search results. Each request class is a wrapped message contract: its header fields go
' out as separate SOAP headers, and its body members go, in their Order, inside a wrapper element
' named after the operation. Each response class pairs a LimitInfoHeader header with a single
' result body member. The GetDeletedResult, GetUpdatedResult, SearchResult and their record types
' are XML-serialized payload classes. Every property setter in these payload classes stores the
' value and then raises PropertyChanged, so a bound view sees each change.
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
    ''' Body of a getDeleted reply: the deleted records plus the two dates that bound the span the
    ''' reply covers. Its child elements are written and read in the Order values below, so any new
    ''' property must also take an Order, and no two properties may share one.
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
        ''' Held as a plain array with no wrapper element. The XmlElement name on the property makes
        ''' each item a repeated sibling "deletedRecords" element, and when the array is Nothing no
        ''' such element is written.
        ''' </summary>
        Private deletedRecordsField() As DeletedRecord
        
        ''' <summary>
        ''' Date is a value type, so an unset field holds Date.MinValue. The element is still
        ''' written, because the class has no Specified flag to suppress it.
        ''' </summary>
        Private earliestDateAvailableField As Date
        
        ''' <summary>
        ''' Same value-type rule as earliestDateAvailableField: Date.MinValue unless the reply or
        ''' the caller sets it.
        ''' </summary>
        Private latestDateCoveredField As Date
        
        ''' <summary>
        ''' When this is Nothing, no sforceReserved element is written, because the XmlElement
        ''' attribute does not set IsNullable.
        ''' </summary>
        Private sforceReservedField As String
        
        ''' <summary>
        ''' The XmlSerializer rejects a type in which only some members carry an explicit Order.
        ''' These four therefore run 0 to 3 and must stay complete and distinct.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("deletedRecords", Order:=0)>  _
        Public Property deletedRecords() As DeletedRecord()
            Get
                Return Me.deletedRecordsField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back gets the new array. The event fires even when the same reference
                ' is assigned again, because no equality check is made.
                Me.deletedRecordsField = value
                Me.RaisePropertyChanged("deletedRecords")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element right after the run of deletedRecords elements, which has no
        ''' fixed length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property earliestDateAvailable() As Date
            Get
                Return Me.earliestDateAvailableField
            End Get
            Set
                ' As with every setter here, there is no comparison against the old value, so
                ' assigning the same date still raises PropertyChanged.
                Me.earliestDateAvailableField = value
                Me.RaisePropertyChanged("earliestDateAvailable")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this element after earliestDateAvailable.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 3 makes this the last child element of the result.
        ''' </summary>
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
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden PropertyChangedEvent field, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in the class. It passes the property name as a literal string, so
        ''' renaming a property also means changing the string its setter passes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. If another thread removes the last handler
            ' between the check and the call, this invocation then runs the snapshot instead of a
            ' Nothing delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the snapshot is Nothing, and the method returns without building
            ' an event-args object.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of GetDeletedResult.deletedRecords: the time of deletion and the id of the record
    ''' that was deleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class DeletedRecord
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date.MinValue until set, and written as an element even then.
        ''' </summary>
        Private deletedDateField As Date
        
        ''' <summary>
        ''' Carried as a plain string with no format check. When it is Nothing, no id element is
        ''' written.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Orders 0 and 1 fix deletedDate ahead of id in the serialized element.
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
        
        ''' <summary>
        ''' Raised through RaisePropertyChanged below, which reads the hidden PropertyChangedEvent
        ''' field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the handler to a local before testing and calling it, the same pattern as in
        ''' GetDeletedResult.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Outgoing getDeleted call. IsWrapped puts the three body members inside a "getDeleted"
    ''' element, and SessionHeader travels separately as a SOAP header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getDeleted", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class getDeletedRequest
        
        ''' <summary>
        ''' Sent as a header rather than in the body. If it is left Nothing, the message is built
        ''' without this header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' The body members must keep Orders 0, 1 and 2, because they fix the element sequence
        ''' inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public sObjectType As String
        
        ''' <summary>
        ''' Date is a value type, so an unset startDate is sent as Date.MinValue rather than left
        ''' out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=1)>  _
        Public startDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=2)>  _
        Public endDate As Date
        
        ''' <summary>
        ''' Parameterless constructor for code that builds the message field by field. SessionHeader
        ''' and sObjectType start as Nothing, and both dates start at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies its arguments as given, with no validation. For example, nothing here checks that
        ''' startDate is not later than endDate.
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
    ''' Reply to getDeleted. The wrapper element is "getDeletedResponse", the limit header arrives
    ''' alongside it, and result holds the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getDeletedResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class getDeletedResponse
        
        ''' <summary>
        ''' The header element holds one "limitInfo" child per array entry. IsNullable:=false means
        ''' a Nothing entry is left out rather than written as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        ''' <summary>
        ''' The single body member, mapped from the only element inside the getDeletedResponse
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public result As GetDeletedResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both references as given, with no copying or null checks.
        ''' </summary>
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As GetDeletedResult)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of a getUpdated reply. Unlike GetDeletedResult, it carries bare id strings and only one
    ''' date, so there is no earliestDateAvailable and the Order values run 0 to 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Class GetUpdatedResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as repeated "ids" elements with no wrapper. A Nothing array produces no ids
        ''' elements.
        ''' </summary>
        Private idsField() As String
        
        ''' <summary>
        ''' Date.MinValue when unset, and always written.
        ''' </summary>
        Private latestDateCoveredField As Date
        
        Private sforceReservedField As String
        
        <System.Xml.Serialization.XmlElementAttribute("ids", Order:=0)>  _
        Public Property ids() As String()
            Get
                Return Me.idsField
            End Get
            Set
                ' As in every payload setter here, the field is stored before PropertyChanged
                ' fires, and the event fires even when the value has not changed.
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
        
        ''' <summary>
        ''' Same snapshot-and-invoke pattern as the other payload classes, so a Nothing handler list
        ''' is simply skipped.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Outgoing getUpdated call. It has the same header and body layout as getDeletedRequest, but
    ''' uses "getUpdated" as the wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getUpdated", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class getUpdatedRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' sObjectType, startDate and endDate take Orders 0 to 2, matching the sequence inside the
        ''' getUpdated wrapper.
        ''' </summary>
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
        ''' Assigns the four values exactly as passed, with no range or null checks.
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
    ''' Reply to getUpdated. LimitInfoHeader arrives as a header, and result comes from the
    ''' getUpdatedResponse wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getUpdatedResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class getUpdatedResponse
        
        ''' <summary>
        ''' One "limitInfo" child per entry. Nothing entries are left out because IsNullable is
        ''' false.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public result As GetUpdatedResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the header array and the result by reference.
        ''' </summary>
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As GetUpdatedResult)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    ''' <summary>
    ''' Outgoing query call. It is the only request type in this set that carries four headers:
    ''' session, query options, MruHeader and package versions. The query text is the sole element
    ''' of the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="query", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class queryRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' A separate SOAP header. A Nothing value means no QueryOptions header is sent.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public QueryOptions As QueryOptions
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public MruHeader As MruHeader
        
        ''' <summary>
        ''' Serialized as one header element with a "packageVersions" child for each array entry.
        ''' IsNullable:=false makes Nothing entries be left out.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
        Public PackageVersionHeader() As PackageVersion
        
        ''' <summary>
        ''' Order 0, the only body member, so it is the only child of the "query" wrapper. The text
        ''' is passed on without any parsing or escaping beyond normal XML encoding.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public queryString As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the field order, four headers and then the body. Callers that pass
        ''' arguments by position must keep that sequence.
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
    ''' Reply to query. It has the same shape as queryAllResponse and queryMoreResponse and differs
    ''' only in the wrapper name "queryResponse".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="queryResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class queryResponse
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        ''' <summary>
        ''' A QueryResult read from inside the queryResponse wrapper.
        ''' </summary>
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
    ''' Outgoing queryAll call. It keeps SessionHeader and QueryOptions but has neither the
    ''' MruHeader nor the PackageVersionHeader that queryRequest has.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="queryAll", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class queryAllRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public QueryOptions As QueryOptions
        
        ''' <summary>
        ''' Sole body member at Order 0, inside the "queryAll" wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public queryString As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Its three parameters map directly onto the three fields, with no checks.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal QueryOptions As QueryOptions, ByVal queryString As String)
            MyBase.New
            Me.SessionHeader = SessionHeader
            Me.QueryOptions = QueryOptions
            Me.queryString = queryString
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to queryAll. It reuses QueryResult, so it is handled the same way as a query reply,
    ''' apart from the "queryAllResponse" wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="queryAllResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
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
    ''' Outgoing queryMore call. Its body carries a locator string rather than query text, and its
    ''' headers are the same pair that queryAllRequest uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="queryMore", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class queryMoreRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public QueryOptions As QueryOptions
        
        ''' <summary>
        ''' Sent as the only element inside the "queryMore" wrapper. The value is passed through
        ''' unchanged, and nothing here checks that it is present or well formed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public queryLocator As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the session header, options and locator as given.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal QueryOptions As QueryOptions, ByVal queryLocator As String)
            MyBase.New
            Me.SessionHeader = SessionHeader
            Me.QueryOptions = QueryOptions
            Me.queryLocator = queryLocator
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to queryMore. It carries the same QueryResult type as query and queryAll, under the
    ''' "queryMoreResponse" wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="queryMoreResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class queryMoreResponse
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public result As QueryResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps both references without copying.
        ''' </summary>
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As QueryResult)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    ''' <summary>
    ''' Payload type listing search hits as SearchRecord entries, followed by a reserved string.
    ''' Orders 0 and 1 fix that sequence.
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
        ''' Written as repeated "searchRecords" elements with no wrapper, and none at all when the
        ''' array is Nothing.
        ''' </summary>
        Private searchRecordsField() As SearchRecord
        
        Private sforceReservedField As String
        
        <System.Xml.Serialization.XmlElementAttribute("searchRecords", Order:=0)>  _
        Public Property searchRecords() As SearchRecord()
            Get
                Return Me.searchRecordsField
            End Get
            Set
                ' Stores the array reference and then notifies, so a handler sees the new array,
                ' including when the same reference is assigned again.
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
        
        ''' <summary>
        ''' Same copy-then-invoke pattern as the other payload classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One search hit, holding a single sObject under the element "record".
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
        ''' When this is Nothing, no record element is written.
        ''' </summary>
        Private recordField As sObject
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property record() As sObject
            Get
                Return Me.recordField
            End Get
            Set
                ' The field is set before PropertyChanged fires, with no check against the old
                ' value.
                Me.recordField = value
                Me.RaisePropertyChanged("record")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Takes the handler snapshot before testing it, which avoids invoking a Nothing delegate
        ''' when the last handler is removed at the same moment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
