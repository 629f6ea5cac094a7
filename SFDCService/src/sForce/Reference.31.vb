' Defines the messages exchanged for the upsert, merge and delete operations of the SOAP service
' in the urn:enterprise.soap.sforce.com namespace. Each operation has a request wrapper and a
' response wrapper. Fields marked as message headers travel as separate SOAP header elements,
' while fields marked as body members are wrapped together in one element named after the
' operation, or after the operation plus Response. MergeRequest, MergeResult, DeleteResult and
' UserTerritoryDeleteHeader are the XML-serialized payload types these wrappers carry, and each
' reports changes through PropertyChanged from its property setters.
Namespace sForce


    ''' <summary>
    ''' upsert() Wrapper
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="upsert", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=True)> _
    Public Class upsertRequest

        ''' <summary>
        ''' Every header field here becomes its own SOAP header element, outside the upsert wrapper
        ''' element; only externalIDFieldName and sObjects go inside that wrapper.
        ''' </summary>
        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public SessionHeader As SessionHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public AssignmentRuleHeader As AssignmentRuleHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public MruHeader As MruHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public AllowFieldTruncationHeader As AllowFieldTruncationHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public DisableFeedTrackingHeader As DisableFeedTrackingHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public StreamingEnabledHeader As StreamingEnabledHeader

        ''' <summary>
        ''' AllOrNoneHeader appears on upsertRequest and deleteRequest but not on mergeRequest1, so
        ''' a merge call cannot carry it.
        ''' </summary>
        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public AllOrNoneHeader As AllOrNoneHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public DebuggingHeader As DebuggingHeader

                ''' <summary>
                ''' Serialized as one header whose children are packageVersions elements, one per
                ''' array item; with IsNullable False, a Nothing item is skipped rather than written
                ''' as an xsi:nil element.
                ''' </summary>
                <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"), Global.System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=False)> _
                Public PackageVersionHeader() As PackageVersion

                <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
                Public EmailHeader As EmailHeader

                ''' <summary>
                ''' Among the three request wrappers in this namespace block, only upsertRequest has
                ''' an OwnerChangeOptions header.
                ''' </summary>
                <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
                Public OwnerChangeOptions As OwnerChangeOptions

                ''' <summary>
                ''' Order 0 makes externalIDFieldName the first element inside the upsert wrapper,
                ''' ahead of the sObjects elements; changing the Order values changes the element
                ''' sequence the service receives.
                ''' </summary>
                <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)> _
                Public externalIDFieldName As String

                ''' <summary>
                ''' XmlElementAttribute flattens the array: each sObject is written as its own
                ''' sObjects element directly under the wrapper, with no enclosing list element, so
                ''' a two-item array gives two sibling sObjects elements.
                ''' </summary>
                <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=1), Global.System.Xml.Serialization.XmlElementAttribute("sObjects")> _
                Public sObjects() As sObject

                ''' <summary>
                ''' Leaves every header and body field Nothing, so the message can be created empty
                ''' and then filled one field at a time.
                ''' </summary>
                Public Sub New()
                    MyBase.New()
                End Sub

                ''' <summary>
                ''' Parameters follow this class's own field order; deleteRequest and mergeRequest1
                ''' use different orders and different header sets, so a positional call cannot be
                ''' copied between wrappers. Only references are stored: the sObjects and
                ''' PackageVersionHeader arrays stay shared with the caller, and changes the caller
                ''' makes to them before serialization are what gets sent.
                ''' </summary>
                Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AssignmentRuleHeader As AssignmentRuleHeader, ByVal MruHeader As MruHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal AllOrNoneHeader As AllOrNoneHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal EmailHeader As EmailHeader, ByVal OwnerChangeOptions As OwnerChangeOptions, ByVal externalIDFieldName As String, ByVal sObjects() As sObject)
                    MyBase.New()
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
    ''' upsert() response Wrapper
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="upsertResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=True)> _
    Public Class upsertResponse

        ''' <summary>
        ''' DebuggingInfo and LimitInfoHeader are read from the reply's SOAP headers, and the body
        ''' is read from inside an upsertResponse element; a header missing from the reply leaves
        ''' its field at the default Nothing.
        ''' </summary>
        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public DebuggingInfo As DebuggingInfo

                ''' <summary>
                ''' Each limitInfo child element of this header becomes one LimitInfo item in the
                ''' array.
                ''' </summary>
                <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"), Global.System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=False)> _
                Public LimitInfoHeader() As LimitInfo

                ''' <summary>
                ''' Flattened like the request's sObjects: every result element directly inside
                ''' upsertResponse becomes one UpsertResult, in document order.
                ''' </summary>
                <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0), Global.System.Xml.Serialization.XmlElementAttribute("result")> _
                Public result() As UpsertResult

                Public Sub New()
                    MyBase.New()
                End Sub

                ''' <summary>
                ''' Builds a filled response without deserialization; the arrays passed in are
                ''' stored by reference, not copied.
                ''' </summary>
                Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As UpsertResult)
                    MyBase.New()
                    Me.DebuggingInfo = DebuggingInfo
                    Me.LimitInfoHeader = LimitInfoHeader
                    Me.result = result
                End Sub

    End Class

    ''' <summary>
    ''' Container for all of the "master" records used to merge each record to be deleted.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
    Public Class MergeRequest
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for masterRecord; only the property raises PropertyChanged, so code in
        ''' this class that writes the field directly notifies no listener.
        ''' </summary>
        Private masterRecordField As sObject

        Private recordToMergeIdsField() As String

        ''' <summary>
        ''' Order 0 and 1 fix the XML sequence: masterRecord first, then each ID as its own
        ''' recordToMergeIds element, so a request with two IDs serializes as masterRecord followed
        ''' by two sibling recordToMergeIds elements.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property masterRecord() As sObject
            Get
                Return Me.masterRecordField
            End Get
            Set(ByVal value As sObject)
                ' The value is stored before the event fires, so a handler reading masterRecord
                ' sees the new object; there is no equality check, so assigning the same object
                ' again still raises the event.
                Me.masterRecordField = value
                Me.RaisePropertyChanged("masterRecord")
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlElementAttribute("recordToMergeIds", Order:=1)> _
        Public Property recordToMergeIds() As String()
            Get
                Return Me.recordToMergeIdsField
            End Get
            Set(ByVal value As String())
                ' Assigning a new array raises the event, but changing an element of the current
                ' array does not, because only this setter calls RaisePropertyChanged.
                Me.recordToMergeIdsField = value
                Me.RaisePropertyChanged("recordToMergeIds")
            End Set
        End Property

        ''' <summary>
        ''' Listeners subscribe here; each setter in this class reports through this one event,
        ''' passing the property's name.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Visual Basic's RaiseEvent does nothing when no handler is attached, so setters work with
        ''' no listeners. The string passed must match the property name exactly, because listeners
        ''' use it to tell which property changed. Being Protected, it also lets derived classes
        ''' report changes through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' Each MergeResult represents the status of a merge.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
    Public Class MergeResult
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields hold the parsed reply; the properties below add change notification on
        ''' top of them.
        ''' </summary>
        Private errorsField() As [Error]

        Private idField As String

        Private mergedRecordIdsField() As String

        Private successField As Boolean

        Private updatedRelatedIdsField() As String

        ''' <summary>
        ''' Flattened: each errors element in the reply becomes one [Error] item. With no IsNullable
        ''' here, a Nothing entry is skipped when the result is serialized.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)> _
        Public Property errors() As [Error]()
            Get
                Return Me.errorsField
            End Get
            Set(ByVal value As [Error]())
                Me.errorsField = value
                Me.RaisePropertyChanged("errors")
            End Set
        End Property

        ''' <summary>
        ''' IsNullable True: a Nothing id is written as an errors-free element marked xsi:nil
        ''' instead of being left out, and such a nil element reads back as Nothing.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set(ByVal value As String)
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' Each mergedRecordIds element becomes one array entry; there is no wrapping list element.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute("mergedRecordIds", Order:=2)> _
        Public Property mergedRecordIds() As String()
            Get
                Return Me.mergedRecordIdsField
            End Get
            Set(ByVal value As String())
                Me.mergedRecordIdsField = value
                Me.RaisePropertyChanged("mergedRecordIds")
            End Set
        End Property

        ''' <summary>
        ''' Boolean is a value type, so success is False until set. A reply without a success
        ''' element therefore reads as False, and serialization always writes the element.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property success() As Boolean
            Get
                Return Me.successField
            End Get
            Set(ByVal value As Boolean)
                Me.successField = value
                Me.RaisePropertyChanged("success")
            End Set
        End Property

        ''' <summary>
        ''' Flattened like mergedRecordIds, and placed last by Order 4.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute("updatedRelatedIds", Order:=4)> _
        Public Property updatedRelatedIds() As String()
            Get
                Return Me.updatedRelatedIdsField
            End Get
            Set(ByVal value As String())
                Me.updatedRelatedIdsField = value
                Me.RaisePropertyChanged("updatedRelatedIds")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as MergeRequest: fires after the field is stored, and does nothing when no
        ''' handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' merge() Wrapper
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="merge", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=True)> _
    Public Class mergeRequest1

        ''' <summary>
        ''' The 1 suffix keeps this name distinct from MergeRequest, since Visual Basic names ignore
        ''' case. Compared with upsertRequest, this wrapper has no AllOrNoneHeader and no
        ''' OwnerChangeOptions.
        ''' </summary>
        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public SessionHeader As SessionHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public AssignmentRuleHeader As AssignmentRuleHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public MruHeader As MruHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public AllowFieldTruncationHeader As AllowFieldTruncationHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public DisableFeedTrackingHeader As DisableFeedTrackingHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public StreamingEnabledHeader As StreamingEnabledHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public DebuggingHeader As DebuggingHeader

                ''' <summary>
                ''' Each PackageVersion item is written as a packageVersions child of this header,
                ''' and Nothing items are skipped.
                ''' </summary>
                <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"), Global.System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=False)> _
                Public PackageVersionHeader() As PackageVersion

                <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
                Public EmailHeader As EmailHeader

                ''' <summary>
                ''' Each MergeRequest in the array becomes its own request element directly inside
                ''' the merge wrapper; this is the only body member.
                ''' </summary>
                <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0), Global.System.Xml.Serialization.XmlElementAttribute("request")> _
                Public request() As MergeRequest

                ''' <summary>
                ''' Leaves all headers and the request array Nothing until they are set.
                ''' </summary>
                Public Sub New()
                    MyBase.New()
                End Sub

                ''' <summary>
                ''' Parameters follow this class's field order, which has no AllOrNoneHeader slot;
                ''' the arrays passed in are kept by reference.
                ''' </summary>
                Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AssignmentRuleHeader As AssignmentRuleHeader, ByVal MruHeader As MruHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal EmailHeader As EmailHeader, ByVal request() As MergeRequest)
                    MyBase.New()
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
    ''' merge() response Wrapper
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="mergeResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=True)> _
    Public Class mergeResponse

        ''' <summary>
        ''' The reply body is read from inside a mergeResponse element, and the two fields above
        ''' result come from SOAP headers.
        ''' </summary>
        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public DebuggingInfo As DebuggingInfo

                <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"), Global.System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=False)> _
                Public LimitInfoHeader() As LimitInfo

                ''' <summary>
                ''' Every result element inside mergeResponse becomes one MergeResult, in document
                ''' order.
                ''' </summary>
                <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0), Global.System.Xml.Serialization.XmlElementAttribute("result")> _
                Public result() As MergeResult

                Public Sub New()
                    MyBase.New()
                End Sub

                ''' <summary>
                ''' Stores the given header values and results by reference, without
                ''' deserialization.
                ''' </summary>
                Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As MergeResult)
                    MyBase.New()
                    Me.DebuggingInfo = DebuggingInfo
                    Me.LimitInfoHeader = LimitInfoHeader
                    Me.result = result
                End Sub

    End Class

    ''' <summary>
    ''' Header for transferring uncommitted work from a deleted UserTerritory to a targeted new UserTerritory.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:enterprise.soap.sforce.com")> _
    Public Class UserTerritoryDeleteHeader
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' AnonymousType True means no named schema type is emitted for this class; its content is
        ''' described inline by the element that uses it, which here is the header field of
        ''' deleteRequest.
        ''' </summary>
        Private transferToUserIdField As String

        ''' <summary>
        ''' IsNullable True: a Nothing transferToUserId is written as an element marked xsi:nil
        ''' rather than being omitted.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property transferToUserId() As String
            Get
                Return Me.transferToUserIdField
            End Get
            Set(ByVal value As String)
                ' Stores the value before raising the event, so a handler sees the new ID.
                Me.transferToUserIdField = value
                Me.RaisePropertyChanged("transferToUserId")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged with the property name; it has no effect when nothing is
        ''' subscribed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' Each DeleteResult represents a single outcome of a failure or success.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
    Public Class DeleteResult
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields for the three serialized properties; writing them directly skips
        ''' PropertyChanged.
        ''' </summary>
        Private errorsField() As [Error]

        Private idField As String

        Private successField As Boolean

        ''' <summary>
        ''' Unlike MergeResult.errors, this element carries IsNullable True, so a Nothing entry is
        ''' written as an xsi:nil errors element instead of being skipped.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute("errors", IsNullable:=True, Order:=0)> _
        Public Property errors() As [Error]()
            Get
                Return Me.errorsField
            End Get
            Set(ByVal value As [Error]())
                Me.errorsField = value
                Me.RaisePropertyChanged("errors")
            End Set
        End Property

        ''' <summary>
        ''' A Nothing id is written as an xsi:nil element and reads back as Nothing.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set(ByVal value As String)
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' As a Boolean, success is False until set, so a reply lacking this element reads as not
        ''' successful.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property success() As Boolean
            Get
                Return Me.successField
            End Get
            Set(ByVal value As Boolean)
                Me.successField = value
                Me.RaisePropertyChanged("success")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notification pattern as the other payload classes; the name string must match the
        ''' property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' delete() Wrapper
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="delete", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=True)> _
    Public Class deleteRequest

        ''' <summary>
        ''' Header order differs from upsertRequest: PackageVersionHeader comes second,
        ''' UserTerritoryDeleteHeader appears only on this wrapper, and there is no
        ''' AssignmentRuleHeader, MruHeader or OwnerChangeOptions.
        ''' </summary>
        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public SessionHeader As SessionHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"), Global.System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=False)> _
        Public PackageVersionHeader() As PackageVersion

        ''' <summary>
        ''' Carries the UserTerritoryDeleteHeader defined above as a SOAP header of the delete call.
        ''' </summary>
        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public UserTerritoryDeleteHeader As UserTerritoryDeleteHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public EmailHeader As EmailHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public AllowFieldTruncationHeader As AllowFieldTruncationHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public DisableFeedTrackingHeader As DisableFeedTrackingHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public StreamingEnabledHeader As StreamingEnabledHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public AllOrNoneHeader As AllOrNoneHeader

        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public DebuggingHeader As DebuggingHeader

                ''' <summary>
                ''' The only body member: each ID becomes its own ids element directly under the
                ''' delete wrapper, so three IDs give three sibling ids elements.
                ''' </summary>
                <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0), Global.System.Xml.Serialization.XmlElementAttribute("ids")> _
                Public ids() As String

                ''' <summary>
                ''' Leaves all headers and ids Nothing until they are set.
                ''' </summary>
                Public Sub New()
                    MyBase.New()
                End Sub

                ''' <summary>
                ''' Parameters follow this class's field order, starting with SessionHeader and
                ''' PackageVersionHeader, unlike the upsert and merge wrappers; the ids and
                ''' PackageVersionHeader arrays are stored by reference, not copied.
                ''' </summary>
                Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal UserTerritoryDeleteHeader As UserTerritoryDeleteHeader, ByVal EmailHeader As EmailHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal AllOrNoneHeader As AllOrNoneHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal ids() As String)
                    MyBase.New()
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
    ''' delete() response Wrapper
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="deleteResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=True)> _
    Public Class deleteResponse

        ''' <summary>
        ''' The reply body is read from inside a deleteResponse element; DebuggingInfo and
        ''' LimitInfoHeader come from the reply's SOAP headers and stay Nothing when absent.
        ''' </summary>
        <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")> _
        Public DebuggingInfo As DebuggingInfo

                ''' <summary>
                ''' Each limitInfo child of this header becomes one LimitInfo item.
                ''' </summary>
                <Global.System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"), Global.System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=False)> _
                Public LimitInfoHeader() As LimitInfo

                ''' <summary>
                ''' Every result element inside deleteResponse becomes one DeleteResult, in document
                ''' order.
                ''' </summary>
                <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0), Global.System.Xml.Serialization.XmlElementAttribute("result")> _
                Public result() As DeleteResult

                Public Sub New()
                    MyBase.New()
                End Sub

                ''' <summary>
                ''' Builds a filled delete response directly; the arrays are kept by reference.
                ''' </summary>
                Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DeleteResult)
                    MyBase.New()
                    Me.DebuggingInfo = DebuggingInfo
                    Me.LimitInfoHeader = LimitInfoHeader
                    Me.result = result
                End Sub

    End Class
End Namespace
