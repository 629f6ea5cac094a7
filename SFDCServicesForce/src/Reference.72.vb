' Declares five XML-serializable record classes: a test result, a debug log, a test queue item, a
' page and a component. They carry field values to and from a SOAP endpoint in the
' urn:sobject.enterprise.soap.sforce.com namespace. Each class keeps every value in a private
' backing field behind a property whose setter assigns the field and then calls the inherited
' RaisePropertyChanged with the property's own name. XmlElement Order numbers fix the element
' sequence within each class, and IsNullable makes a Nothing value go out as an explicit nil
' element instead of being dropped. Each Nullable value-type property is paired with an
' XmlIgnore'd Specified flag that XmlSerializer reads to decide whether the element is written at
' all, so callers must set both.
Option Strict On
Option Explicit On



''' <summary>
''' Holds one test method's result: the class and method that ran, the outcome with any message and
''' stack trace, and links to the log, the asynchronous job and the queue item it belongs to. Each
''' link exists twice, as a typed object and as an Id string. The setters are independent, so
''' assigning one never updates the other, and both are serialized as they stand.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ApexTestResult
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Writing this field directly, rather than through the ApexClass property, stores the value
    ''' without any change notification.
    ''' </summary>
    Private apexClassField As ApexClass
    
    ''' <summary>
    ''' Id of the same class that apexClassField may hold as an object; the two are kept apart and
    ''' nothing here compares them.
    ''' </summary>
    Private apexClassIdField As String
    
    ''' <summary>
    ''' Typed link to the log record; its Id counterpart is apexLogIdField, set separately.
    ''' </summary>
    Private apexLogField As ApexLog
    
    Private apexLogIdField As String
    
    ''' <summary>
    ''' Typed link to the asynchronous job; ApexTestQueueItem has only a ParentJobId string for its
    ''' job, with no object form.
    ''' </summary>
    Private asyncApexJobField As AsyncApexJob
    
    Private asyncApexJobIdField As String
    
    Private messageField As String
    
    Private methodNameField As String
    
    Private outcomeField As String
    
    ''' <summary>
    ''' Typed link to the queue entry this result came from, using the ApexTestQueueItem class
    ''' declared further down.
    ''' </summary>
    Private queueItemField As ApexTestQueueItem
    
    Private queueItemIdField As String
    
    Private stackTraceField As String
    
    ''' <summary>
    ''' Holding a date here does not by itself cause it to be written, because the serializer also
    ''' consults systemModstampFieldSpecified through SystemModstampSpecified.
    ''' </summary>
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts as False, so a newly created result writes no SystemModstamp element until the flag
    ''' is set; XmlSerializer sets it to True when a response contains that element.
    ''' </summary>
    Private systemModstampFieldSpecified As Boolean
    
    Private testTimestampField As Global.System.Nullable(Of Date)
    
    Private testTimestampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 makes ApexClass the first of this class's own elements. Once any member of a class
    ''' carries an Order, XmlSerializer requires every serialized member of that class to carry one
    ''' too, so a new property here needs its own Order number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApexClass() As ApexClass
        Get
            Return Me.apexClassField
        End Get
        Set
            ' The field is assigned before the notification, so a listener that reacts to
            ' "ApexClass" reads the new value back through the getter.
            Me.apexClassField = value
            ' The literal must match the property name exactly; if a rename leaves it unchanged,
            ' listeners are told about a property name that no longer exists.
            Me.RaisePropertyChanged("ApexClass")
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable set, a Nothing Id is written as an element marked xsi:nil="true" rather than
    ''' being left out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ApexClassId() As String
        Get
            Return Me.apexClassIdField
        End Get
        Set
            Me.apexClassIdField = value
            Me.RaisePropertyChanged("ApexClassId")
        End Set
    End Property
    
    ''' <summary>
    ''' Element 2, right after the class Id; the same object-plus-Id pattern repeats for the log,
    ''' the job and the queue item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ApexLog() As ApexLog
        Get
            Return Me.apexLogField
        End Get
        Set
            Me.apexLogField = value
            Me.RaisePropertyChanged("ApexLog")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ApexLogId() As String
        Get
            Return Me.apexLogIdField
        End Get
        Set
            Me.apexLogIdField = value
            Me.RaisePropertyChanged("ApexLogId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property AsyncApexJob() As AsyncApexJob
        Get
            Return Me.asyncApexJobField
        End Get
        Set
            Me.asyncApexJobField = value
            Me.RaisePropertyChanged("AsyncApexJob")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property AsyncApexJobId() As String
        Get
            Return Me.asyncApexJobIdField
        End Get
        Set
            Me.asyncApexJobIdField = value
            Me.RaisePropertyChanged("AsyncApexJobId")
        End Set
    End Property
    
    ''' <summary>
    ''' As with every string here, empty and Nothing serialize differently: "" gives an empty
    ''' element, while Nothing gives a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
            Me.RaisePropertyChanged("Message")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property MethodName() As String
        Get
            Return Me.methodNameField
        End Get
        Set
            Me.methodNameField = value
            Me.RaisePropertyChanged("MethodName")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain string with no enumeration behind it, so any outcome text in a response is accepted
    ''' and stored unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Outcome() As String
        Get
            Return Me.outcomeField
        End Get
        Set
            Me.outcomeField = value
            Me.RaisePropertyChanged("Outcome")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property QueueItem() As ApexTestQueueItem
        Get
            Return Me.queueItemField
        End Get
        Set
            Me.queueItemField = value
            Me.RaisePropertyChanged("QueueItem")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property QueueItemId() As String
        Get
            Return Me.queueItemIdField
        End Get
        Set
            Me.queueItemIdField = value
            Me.RaisePropertyChanged("QueueItemId")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as element 11, between QueueItemId (10) and SystemModstamp (12); the whole trace
    ''' travels as one string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property StackTrace() As String
        Get
            Return Me.stackTraceField
        End Get
        Set
            Me.stackTraceField = value
            Me.RaisePropertyChanged("StackTrace")
        End Set
    End Property
    
    ''' <summary>
    ''' Worked cases: a date with SystemModstampSpecified False writes no element; the same date
    ''' with the flag True writes the date; the flag True with Nothing writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with SystemModstamp
    ''' only through the Specified suffix on the name, so renaming either property breaks the
    ''' pairing without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' Only the flag changes here; systemModstampField keeps whatever value it already
            ' held.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the class at Order 13, with the same value-plus-flag rule as SystemModstamp.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property TestTimestamp() As Global.System.Nullable(Of Date)
        Get
            Return Me.testTimestampField
        End Get
        Set
            Me.testTimestampField = value
            Me.RaisePropertyChanged("TestTimestamp")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True alongside TestTimestamp, or the timestamp is left out when this result is
    ''' serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TestTimestampSpecified() As Boolean
        Get
            Return Me.testTimestampFieldSpecified
        End Get
        Set
            Me.testTimestampFieldSpecified = value
            Me.RaisePropertyChanged("TestTimestampSpecified")
        End Set
    End Property
End Class

''' <summary>
''' Describes one debug log record: who produced it, through the LogUser object and the LogUserId
''' string, which request and operation it covered, and its start time, duration, length and status.
''' The two integers and three dates each have a Specified flag; the strings and references have
''' none.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ApexLog
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Free-text application label, written as element 0.
    ''' </summary>
    Private applicationField As String
    
    ''' <summary>
    ''' A 32-bit Nullable(Of Integer) in milliseconds, so the largest duration it can hold is
    ''' 2,147,483,647 ms, about 24.8 days.
    ''' </summary>
    Private durationMillisecondsField As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Must be True for DurationMilliseconds to be written; it starts False like every flag in
    ''' these classes.
    ''' </summary>
    Private durationMillisecondsFieldSpecified As Boolean
    
    Private lastModifiedDateField As Global.System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private locationField As String
    
    ''' <summary>
    ''' Also a 32-bit Nullable(Of Integer), capped at 2,147,483,647, and only written when
    ''' logLengthFieldSpecified is True.
    ''' </summary>
    Private logLengthField As Global.System.Nullable(Of Integer)
    
    Private logLengthFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed as Name rather than User, unlike the CreatedBy links in the other classes, so the two
    ''' cannot be assigned to each other without conversion.
    ''' </summary>
    Private logUserField As Name
    
    Private logUserIdField As String
    
    Private operationField As String
    
    Private requestField As String
    
    ''' <summary>
    ''' Start time and duration are stored separately; nothing here derives an end time or checks
    ''' that the two agree.
    ''' </summary>
    Private startTimeField As Global.System.Nullable(Of Date)
    
    Private startTimeFieldSpecified As Boolean
    
    Private statusField As String
    
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Element 0 of ApexLog; Order numbering restarts at 0 in every class, so the same number in
    ''' two classes does not clash.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Application() As String
        Get
            Return Me.applicationField
        End Get
        Set
            Me.applicationField = value
            Me.RaisePropertyChanged("Application")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1: with DurationMillisecondsSpecified True and a value of 1500, the element carries
    ''' 1500; with the flag False, no element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property DurationMilliseconds() As Global.System.Nullable(Of Integer)
        Get
            Return Me.durationMillisecondsField
        End Get
        Set
            Me.durationMillisecondsField = value
            Me.RaisePropertyChanged("DurationMilliseconds")
        End Set
    End Property
    
    ''' <summary>
    ''' Set this together with DurationMilliseconds; the DurationMilliseconds setter leaves the flag
    ''' alone.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationMillisecondsSpecified() As Boolean
        Get
            Return Me.durationMillisecondsFieldSpecified
        End Get
        Set
            Me.durationMillisecondsFieldSpecified = value
            Me.RaisePropertyChanged("DurationMillisecondsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedDate is element 2 here but 11 in ApexPage and 9 in ApexComponent, because each
    ''' class numbers its own members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Location() As String
        Get
            Return Me.locationField
        End Get
        Set
            Me.locationField = value
            Me.RaisePropertyChanged("Location")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 4, between Location (3) and LogUser (5); the value goes out only when
    ''' LogLengthSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property LogLength() As Global.System.Nullable(Of Integer)
        Get
            Return Me.logLengthField
        End Get
        Set
            Me.logLengthField = value
            Me.RaisePropertyChanged("LogLength")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LogLengthSpecified() As Boolean
        Get
            Return Me.logLengthFieldSpecified
        End Get
        Set
            Me.logLengthFieldSpecified = value
            Me.RaisePropertyChanged("LogLengthSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning LogUser leaves LogUserId unchanged, so code that replaces the user should update
    ''' the Id as well if both are sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LogUser() As Name
        Get
            Return Me.logUserField
        End Get
        Set
            Me.logUserField = value
            Me.RaisePropertyChanged("LogUser")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LogUserId() As String
        Get
            Return Me.logUserIdField
        End Get
        Set
            Me.logUserIdField = value
            Me.RaisePropertyChanged("LogUserId")
        End Set
    End Property
    
    ''' <summary>
    ''' Operation and Request are plain strings, written as nil elements when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Operation() As String
        Get
            Return Me.operationField
        End Get
        Set
            Me.operationField = value
            Me.RaisePropertyChanged("Operation")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Request() As String
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("Request")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 9. A StartTime value without StartTimeSpecified True is kept in memory but not sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property StartTime() As Global.System.Nullable(Of Date)
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
            Me.RaisePropertyChanged("StartTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
            Me.RaisePropertyChanged("StartTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Status text with no enumeration, written at Order 10, before SystemModstamp.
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
    ''' Last element of ApexLog at Order 11; its flag follows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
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
End Class

''' <summary>
''' Represents one queued test-run entry for a class: the class reference and Id, who created it and
''' when, its status and extended status, and the Id of its parent job. ApexTestResult.QueueItem
''' holds this type, so a result can carry the queue entry it belongs to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ApexTestQueueItem
    Inherits SFDCService.sForce.sObject
    
    Private apexClassField As ApexClass
    
    Private apexClassIdField As String
    
    ''' <summary>
    ''' Creator as a typed User object; createdByIdField holds the Id separately and is not derived
    ''' from it.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' The creation date is Nullable so an absent value can be told apart from a real date, and is
    ''' sent only when createdDateFieldSpecified is True.
    ''' </summary>
    Private createdDateField As Global.System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private extendedStatusField As String
    
    ''' <summary>
    ''' Only an Id string: this class has no typed object for the parent job, unlike the
    ''' AsyncApexJob link on ApexTestResult.
    ''' </summary>
    Private parentJobIdField As String
    
    ''' <summary>
    ''' Status and extendedStatusField are separate strings; neither is validated or derived from
    ''' the other.
    ''' </summary>
    Private statusField As String
    
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Element 0 of this class; the ApexClass and ApexClassId pair works like the matching pair in
    ''' ApexTestResult.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApexClass() As ApexClass
        Get
            Return Me.apexClassField
        End Get
        Set
            Me.apexClassField = value
            Me.RaisePropertyChanged("ApexClass")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ApexClassId() As String
        Get
            Return Me.apexClassIdField
        End Get
        Set
            Me.apexClassIdField = value
            Me.RaisePropertyChanged("ApexClassId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    ''' Order 4. Setting CreatedDate alone does not send it, because CreatedDateSpecified also has
    ''' to be True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer sets this to True when a response contains CreatedDate; clearing it keeps the
    ''' date from being sent back.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ExtendedStatus() As String
        Get
            Return Me.extendedStatusField
        End Get
        Set
            Me.extendedStatusField = value
            Me.RaisePropertyChanged("ExtendedStatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property ParentJobId() As String
        Get
            Return Me.parentJobIdField
        End Get
        Set
            Me.parentJobIdField = value
            Me.RaisePropertyChanged("ParentJobId")
        End Set
    End Property
    
    ''' <summary>
    ''' Status at Order 7 and ExtendedStatus at Order 5 are written with ParentJobId between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' Closing timestamp of the class at Order 8, governed by the flag in the next property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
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
End Class

''' <summary>
''' Describes a page definition: its markup, API version, controller settings, labels, namespace
''' prefix, audit fields and two Nullable Boolean switches. SetupEntityAccessItems carries related
''' rows as a QueryResult rather than an array. It shares most members with ApexComponent, but the
''' two extra switches after Description shift the later Order numbers, so LastModifiedBy is element
''' 9 here and 7 there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ApexPage
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Held as a Double, so the version compares as a floating-point number and is sent only when
    ''' apiVersionFieldSpecified is True.
    ''' </summary>
    Private apiVersionField As Global.System.Nullable(Of Double)
    
    Private apiVersionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Controller key and controller type are separate free-text strings with no check between
    ''' them.
    ''' </summary>
    Private controllerKeyField As String
    
    Private controllerTypeField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As Global.System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Three meaningful states with the flag set: True, False, or Nothing written as nil. With the
    ''' flag False, the element is left out whatever the value.
    ''' </summary>
    Private isAvailableInTouchField As Global.System.Nullable(Of Boolean)
    
    Private isAvailableInTouchFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same three-state pattern as isAvailableInTouchField, with its own flag below.
    ''' </summary>
    Private isConfirmationTokenRequiredField As Global.System.Nullable(Of Boolean)
    
    Private isConfirmationTokenRequiredFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As Global.System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' The whole markup is kept as one string; XmlSerializer escapes characters such as &lt; and
    ''' &amp; when writing, so the string holds the unescaped text.
    ''' </summary>
    Private markupField As String
    
    ''' <summary>
    ''' masterLabelField and nameField are stored independently; neither is filled in from the
    ''' other.
    ''' </summary>
    Private masterLabelField As String
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    ''' <summary>
    ''' Related rows arrive wrapped in a QueryResult, so code reading them goes through that object
    ''' rather than through a list on this class.
    ''' </summary>
    Private setupEntityAccessItemsField As QueryResult
    
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Element 0 of ApexPage; a version is only sent when ApiVersionSpecified is also True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApiVersion() As Global.System.Nullable(Of Double)
        Get
            Return Me.apiVersionField
        End Get
        Set
            Me.apiVersionField = value
            Me.RaisePropertyChanged("ApiVersion")
        End Set
    End Property
    
    ''' <summary>
    ''' ApiVersion and this flag are set independently; for example, ApiVersion = 40 with the flag
    ''' False sends nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ApiVersionSpecified() As Boolean
        Get
            Return Me.apiVersionFieldSpecified
        End Get
        Set
            Me.apiVersionFieldSpecified = value
            Me.RaisePropertyChanged("ApiVersionSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ControllerKey() As String
        Get
            Return Me.controllerKeyField
        End Get
        Set
            Me.controllerKeyField = value
            Me.RaisePropertyChanged("ControllerKey")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ControllerType() As String
        Get
            Return Me.controllerTypeField
        End Get
        Set
            Me.controllerTypeField = value
            Me.RaisePropertyChanged("ControllerType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    ''' Order 5: the creation date comes after CreatedBy (3) and CreatedById (4) and before
    ''' Description (6).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedDate() As Global.System.Nullable(Of Date)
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 7. This member and IsConfirmationTokenRequired exist only on ApexPage, which is why
    ''' the later members are numbered two higher than in ApexComponent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsAvailableInTouch() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.isAvailableInTouchField
        End Get
        Set
            Me.isAvailableInTouchField = value
            Me.RaisePropertyChanged("IsAvailableInTouch")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for IsAvailableInTouch to be written, including when the intended value is
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsAvailableInTouchSpecified() As Boolean
        Get
            Return Me.isAvailableInTouchFieldSpecified
        End Get
        Set
            Me.isAvailableInTouchFieldSpecified = value
            Me.RaisePropertyChanged("IsAvailableInTouchSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 8. Setting it to False but leaving IsConfirmationTokenRequiredSpecified False sends
    ''' nothing, which differs from sending false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property IsConfirmationTokenRequired() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.isConfirmationTokenRequiredField
        End Get
        Set
            Me.isConfirmationTokenRequiredField = value
            Me.RaisePropertyChanged("IsConfirmationTokenRequired")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsConfirmationTokenRequiredSpecified() As Boolean
        Get
            Return Me.isConfirmationTokenRequiredFieldSpecified
        End Get
        Set
            Me.isConfirmationTokenRequiredFieldSpecified = value
            Me.RaisePropertyChanged("IsConfirmationTokenRequiredSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedBy at 9 and LastModifiedById at 10 are set independently, like every
    ''' object-and-Id pair in these classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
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
    
    ''' <summary>
    ''' Element 12; a Nothing markup is written as nil, an empty string as an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Markup() As String
        Get
            Return Me.markupField
        End Get
        Set
            Me.markupField = value
            Me.RaisePropertyChanged("Markup")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            Me.masterLabelField = value
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property
    
    ''' <summary>
    ''' The Name property here is a String; it is unrelated to the Name type used by
    ''' ApexLog.LogUser.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    ''' Order 16 and IsNullable, so a Nothing QueryResult is written as a nil element rather than
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property SetupEntityAccessItems() As QueryResult
        Get
            Return Me.setupEntityAccessItemsField
        End Get
        Set
            Me.setupEntityAccessItemsField = value
            Me.RaisePropertyChanged("SetupEntityAccessItems")
        End Set
    End Property
    
    ''' <summary>
    ''' Final element of ApexPage at Order 17.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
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
End Class

''' <summary>
''' Describes a component definition with the same members as ApexPage minus the two Boolean
''' switches and SetupEntityAccessItems, so its Order numbers run 0 to 14 instead of 0 to 17. Code
''' that copies values between the two types can match members by name but not by Order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ApexComponent
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Same Double-plus-flag layout as ApexPage.apiVersionField; nothing links the two classes'
    ''' values.
    ''' </summary>
    Private apiVersionField As Global.System.Nullable(Of Double)
    
    Private apiVersionFieldSpecified As Boolean
    
    Private controllerKeyField As String
    
    Private controllerTypeField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable creation date, sent only while createdDateFieldSpecified is True.
    ''' </summary>
    Private createdDateField As Global.System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Sent only with its flag set, at Order 9 here against 11 in ApexPage.
    ''' </summary>
    Private lastModifiedDateField As Global.System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private markupField As String
    
    Private masterLabelField As String
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Element 0; both the ApiVersion setter and the ApiVersionSpecified setter raise their own
    ''' notification, so setting both fires two notifications.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApiVersion() As Global.System.Nullable(Of Double)
        Get
            Return Me.apiVersionField
        End Get
        Set
            Me.apiVersionField = value
            Me.RaisePropertyChanged("ApiVersion")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ApiVersionSpecified() As Boolean
        Get
            Return Me.apiVersionFieldSpecified
        End Get
        Set
            Me.apiVersionFieldSpecified = value
            Me.RaisePropertyChanged("ApiVersionSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ControllerKey() As String
        Get
            Return Me.controllerKeyField
        End Get
        Set
            Me.controllerKeyField = value
            Me.RaisePropertyChanged("ControllerKey")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ControllerType() As String
        Get
            Return Me.controllerTypeField
        End Get
        Set
            Me.controllerTypeField = value
            Me.RaisePropertyChanged("ControllerType")
        End Set
    End Property
    
    ''' <summary>
    ''' CreatedBy at Order 3 matches ApexPage's numbering; the numbering first differs at
    ''' LastModifiedBy.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedDate() As Global.System.Nullable(Of Date)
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 7 here, immediately after Description, since ApexComponent has no IsAvailableInTouch
    ''' or IsConfirmationTokenRequired between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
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
    
    ''' <summary>
    ''' Markup at Order 10 against 12 in ApexPage, because of the same two-member shift.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Markup() As String
        Get
            Return Me.markupField
        End Get
        Set
            Me.markupField = value
            Me.RaisePropertyChanged("Markup")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            Me.masterLabelField = value
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    ''' <summary>
    ''' Namespace prefix as a plain string at Order 13; Nothing is written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
    ''' Last element of ApexComponent at Order 14; it is sent only when SystemModstampSpecified is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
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
            ' Only the flag changes here, as in every Specified setter; the stored timestamp stays
            ' as it was.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
