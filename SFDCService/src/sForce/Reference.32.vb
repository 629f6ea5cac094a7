' Defines the data shapes for three SOAP operations: undelete, emptyRecycleBin and retrieve. It
' also defines the approval-process request types, all in the urn:enterprise.soap.sforce.com
' namespace. Each operation pairs a request message contract with a response contract. In the
' request, public fields become SOAP headers or body elements inside a wrapper element. In the
' response, the body carries an array of per-item result objects. The result, option and process
' classes are XmlSerializer types whose property setters store into a backing field and then raise
' PropertyChanged through one protected helper per base class, and the order of elements in the
' XML comes from the Order values rather than from the order of declaration.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Outcome for one id of an undelete call, filled from each "result" element of
    ''' undeleteResponse. Its elements are written as errors, then id, then success, following their
    ''' Order values 0, 1 and 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UndeleteResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for errors. Because the property puts XmlElementAttribute on an array,
        ''' each error is its own repeated "errors" element with no enclosing list element, and when
        ''' no such element is present this stays Nothing rather than becoming an empty array.
        ''' </summary>
        Private errorsField() As [Error]
        
        ''' <summary>
        ''' Backing store for id. The property is marked IsNullable, so a Nothing id is written as
        ''' an element flagged xsi:nil instead of being left out of the XML.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Boolean has no companion Specified flag here, so success is always serialized, and an
        ''' instance that was never assigned goes out as false.
        ''' </summary>
        Private successField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)>  _
        Public Property errors() As [Error]()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
                ' Raised on every assignment, even when the same array reference is assigned
                ' again, so a handler cannot treat the event as proof that the value changed.
                Me.RaisePropertyChanged("errors")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        ''' <summary>
        ''' Single notification event for the class; handlers receive this instance and the property
        ''' name passed to RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so setters called
        ''' with no subscriber, as during deserialization, need no null check and only allocate the
        ''' event arguments.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name string must match the property name exactly, or bound listeners that filter
            ' on PropertyName will not refresh that value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="undelete", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class undeleteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public StreamingEnabledHeader As StreamingEnabledHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public AllOrNoneHeader As AllOrNoneHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public DebuggingHeader As DebuggingHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
        Public PackageVersionHeader() As PackageVersion
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("ids")>  _
        Public ids() As String
        
        ''' <summary>
        ''' Leaves every header and ids as Nothing, so callers can create the request and then
        ''' assign only the fields they need.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name without validation. Arrays such as
        ''' ids and PackageVersionHeader are stored by reference, so later edits to the caller's
        ''' array show up in this request.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal AllOrNoneHeader As AllOrNoneHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal ids() As String)
            MyBase.New
            ' Me. is required here. Visual Basic resolves the bare name to the parameter, which
            ' shadows the field, so without the qualifier the parameter would be assigned to
            ' itself and the field would stay Nothing.
            Me.SessionHeader = SessionHeader
            Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
            Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
            Me.StreamingEnabledHeader = StreamingEnabledHeader
            Me.AllOrNoneHeader = AllOrNoneHeader
            Me.DebuggingHeader = DebuggingHeader
            ' PackageVersionHeader is sent as one header element with a "packageVersions" child
            ' for each entry. Its XmlArrayItem sets IsNullable false, so Nothing entries are not
            ' written as nil elements.
            Me.PackageVersionHeader = PackageVersionHeader
            ' ids is the only body member. Because IsWrapped is true, each entry becomes a
            ' repeated "ids" element directly inside the "undelete" wrapper, with no extra list
            ' element.
            Me.ids = ids
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="undeleteResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class undeleteResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public DebuggingInfo As DebuggingInfo
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("result")>  _
        Public result() As UndeleteResult
        
        ''' <summary>
        ''' Leaves DebuggingInfo, LimitInfoHeader and result as Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As UndeleteResult)
            MyBase.New
            Me.DebuggingInfo = DebuggingInfo
            ' LimitInfoHeader travels as a header holding one "limitInfo" element per entry,
            ' separate from the result array in the body.
            Me.LimitInfoHeader = LimitInfoHeader
            ' result holds one UndeleteResult per repeated "result" element inside the
            ' "undeleteResponse" wrapper. It can be Nothing when the body has no result elements,
            ' so check it before indexing.
            Me.result = result
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class EmptyRecycleBinResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Outcome for one id of emptyRecycleBin. It has the same element layout as UndeleteResult
        ''' (errors, then id, then success) and the same rule that every setter raises
        ''' PropertyChanged.
        ''' </summary>
        Private errorsField() As [Error]
        
        ''' <summary>
        ''' Same nil handling as UndeleteResult: a Nothing id is written as an xsi:nil element
        ''' because of IsNullable on the property.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Like UndeleteResult, success is always serialized because no Specified flag controls it.
        ''' </summary>
        Private successField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)>  _
        Public Property errors() As [Error]()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
                ' Fires on each assignment; the errors array itself is not copied, so later edits
                ' to its items raise no event.
                Me.RaisePropertyChanged("errors")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is always this instance; no check is made that the value actually changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="emptyRecycleBin", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class emptyRecycleBinRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("ids")>  _
        Public ids() As String
        
        ''' <summary>
        ''' Leaves SessionHeader and ids as Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal ids() As String)
            MyBase.New
            ' SessionHeader is the only header this request declares; unlike undeleteRequest it
            ' has no AllOrNone, truncation, feed-tracking, streaming, debugging or package-version
            ' header.
            Me.SessionHeader = SessionHeader
            ' Each id is written as a repeated "ids" element inside the "emptyRecycleBin" wrapper,
            ' and the array is shared with the caller rather than copied.
            Me.ids = ids
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="emptyRecycleBinResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class emptyRecycleBinResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("result")>  _
        Public result() As EmptyRecycleBinResult
        
        ''' <summary>
        ''' Leaves LimitInfoHeader and result as Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This response declares no DebuggingInfo header, only LimitInfoHeader plus the result
        ''' array of EmptyRecycleBinResult items from the "emptyRecycleBinResponse" body.
        ''' </summary>
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As EmptyRecycleBinResult)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            Me.result = result
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class QueryOptions
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the batch size. XmlSerializer pairs a member named X with a Boolean XSpecified
        ''' member, so this value reaches the XML only when batchSizeFieldSpecified, exposed as
        ''' batchSizeSpecified, is True.
        ''' </summary>
        Private batchSizeField As Integer
        
        ''' <summary>
        ''' For example, setting batchSize to 200 but leaving this False sends a QueryOptions header
        ''' with no batchSize element. When reading, the serializer sets this True only if a
        ''' batchSize element was present.
        ''' </summary>
        Private batchSizeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property batchSize() As Integer
            Get
                Return Me.batchSizeField
            End Get
            Set
                ' Assigning batchSize does not touch batchSizeSpecified, so callers must set both
                ' for the size to take effect.
                Me.batchSizeField = value
                Me.RaisePropertyChanged("batchSize")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property batchSizeSpecified() As Boolean
            Get
                Return Me.batchSizeFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps this flag itself out of the XML; it only decides whether
                ' batchSize is written.
                Me.batchSizeFieldSpecified = value
                Me.RaisePropertyChanged("batchSizeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Both properties report through this one event, so a handler sees two notifications
            ' when a caller sets the value and its Specified flag.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="retrieve", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class retrieveRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public QueryOptions As QueryOptions
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
        Public MruHeader As MruHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
        Public PackageVersionHeader() As PackageVersion
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
        Public fieldList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=1)>  _
        Public sObjectType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute("ids")>  _
        Public ids() As String
        
        ''' <summary>
        ''' Leaves all headers and body members as Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Headers come first in the parameter list, followed by the body members fieldList,
        ''' sObjectType and ids.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal QueryOptions As QueryOptions, ByVal MruHeader As MruHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal fieldList As String, ByVal sObjectType As String, ByVal ids() As String)
            MyBase.New
            Me.SessionHeader = SessionHeader
            ' QueryOptions is sent as a header, so its batchSize is included only when
            ' batchSizeSpecified is True.
            Me.QueryOptions = QueryOptions
            Me.MruHeader = MruHeader
            Me.PackageVersionHeader = PackageVersionHeader
            ' fieldList is one string rather than an array. The body Order values 0, 1 and 2 place
            ' it before sObjectType, and ids comes last as repeated "ids" elements inside the
            ' "retrieve" wrapper.
            Me.fieldList = fieldList
            Me.sObjectType = sObjectType
            ' Stored by reference, like the other array parameters.
            Me.ids = ids
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="retrieveResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class retrieveResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
        Public LimitInfoHeader() As LimitInfo
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)>  _
        Public result() As sObject
        
        ''' <summary>
        ''' Leaves LimitInfoHeader and result as Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As sObject)
            MyBase.New
            Me.LimitInfoHeader = LimitInfoHeader
            ' result is declared IsNullable, so a "result" element marked nil becomes a Nothing
            ' entry in the array instead of being dropped. Check each entry before reading it.
            Me.result = result
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProcessWorkitemRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProcessSubmitRequest)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProcessRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ProcessRequest is the base type. Its XmlInclude entries register ProcessWorkitemRequest
        ''' and ProcessSubmitRequest, so a member typed ProcessRequest can hold either one, and the
        ''' serializer marks which one it is with xsi:type. A Nothing comments value is written as
        ''' an xsi:nil element because the property is IsNullable.
        ''' </summary>
        Private commentsField As String
        
        ''' <summary>
        ''' Each approver id is a repeated "nextApproverIds" element with no list wrapper.
        ''' IsNullable makes Nothing entries appear as nil elements rather than vanish.
        ''' </summary>
        Private nextApproverIdsField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
                Me.RaisePropertyChanged("comments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("nextApproverIds", IsNullable:=true, Order:=1)>  _
        Public Property nextApproverIds() As String()
            Get
                Return Me.nextApproverIdsField
            End Get
            Set
                Me.nextApproverIdsField = value
                Me.RaisePropertyChanged("nextApproverIds")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that the derived request classes can report their own properties through
        ''' this event. In Visual Basic a derived class cannot use RaiseEvent on an event declared
        ''' in its base class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProcessWorkitemRequest
        Inherits ProcessRequest
        
        ''' <summary>
        ''' Order 0 and 1 here are numbered within this class. The inherited elements comments and
        ''' nextApproverIds are written before action and workitemId.
        ''' </summary>
        Private actionField As String
        
        Private workitemIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property action() As String
            Get
                Return Me.actionField
            End Get
            Set
                Me.actionField = value
                ' Calls the inherited helper, so subscribers to the base PropertyChanged event
                ' also see changes to action.
                Me.RaisePropertyChanged("action")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property workitemId() As String
            Get
                Return Me.workitemIdField
            End Get
            Set
                Me.workitemIdField = value
                ' Same inherited helper; the name "workitemId" must match the property exactly for
                ' bound listeners.
                Me.RaisePropertyChanged("workitemId")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProcessSubmitRequest
        Inherits ProcessRequest
        
        ''' <summary>
        ''' objectId has Order 0 within this class and is written after the inherited comments and
        ''' nextApproverIds elements.
        ''' </summary>
        Private objectIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property objectId() As String
            Get
                Return Me.objectIdField
            End Get
            Set
                Me.objectIdField = value
                ' Raised through the base ProcessRequest helper, which is the only way this class
                ' can signal PropertyChanged.
                Me.RaisePropertyChanged("objectId")
            End Set
        End Property
    End Class
    
End Namespace
