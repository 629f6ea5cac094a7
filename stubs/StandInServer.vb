' Stand-in for the CRM platform's SOAP server; it is not part of the client libraries.
' It listens on 127.0.0.1, reads SOAP 1.1 requests and computes every answer from the request
' and what it holds in memory: one user given at start, sessions and the records it was sent.
' This file: the HTTP listener, the SOAP envelope, faults, gzip/deflate and the dispatch.

''' <summary>A SOAP fault to send back: faultcode sf:Code, faultstring "Code: message".</summary>
Public Class SoapFault
    Inherits Exception

    Public ReadOnly Property Code As String

    Public Sub New(code As String, message As String)
        MyBase.New(message)
        Me.Code = code
    End Sub
End Class

Partial Public Class StandInServer

    Friend Shared ReadOnly SoapNs As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Friend Shared ReadOnly XsiNs As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
    Friend Shared ReadOnly EntNs As XNamespace = "urn:enterprise.soap.sforce.com"
    Friend Shared ReadOnly ObjNs As XNamespace = "urn:sobject.enterprise.soap.sforce.com"
    Friend Shared ReadOnly FaultNs As XNamespace = "urn:fault.enterprise.soap.sforce.com"

    Private ReadOnly port As Integer
    Private ReadOnly gate As New Object()
    Private listener As HttpListener
    Private worker As Thread

    Public Sub New(port As Integer, username As String, password As String)
        Me.port = port
        startTime = DateTime.UtcNow
        organizationId = NewId("Organization")
        profileId = NewId("Profile")
        users.Add(New UserAccount With {.Id = NewId("User"), .Name = username, .Password = password})
    End Sub

    ''' <summary>The address it serves: http://127.0.0.1:port/ (any path below it).</summary>
    Public ReadOnly Property Endpoint As String
        Get
            ' Serves plain HTTP on the loopback address and takes any path below the root, unlike
            ' the platform, which takes SOAP calls only over HTTPS at its own host and service
            ' path.
            Return "http://127.0.0.1:" & port & "/"
        End Get
    End Property

    Public Sub Start()
        listener = New HttpListener()
        listener.Prefixes.Add(Endpoint)
        listener.Start()
        worker = New Thread(AddressOf Listen)
        worker.IsBackground = True
        worker.Start(listener)
    End Sub

    Public Sub [Stop]()
        If listener Is Nothing Then Return
        listener.Close()
        worker.Join(5000)
        listener = Nothing
    End Sub

    Private Sub Listen(state As Object)
        Dim source = CType(state, HttpListener)
        Do
            Dim context As HttpListenerContext
            Try
                context = source.GetContext()
            Catch ex As Exception
                Return ' closed by Stop
            End Try
            ThreadPool.QueueUserWorkItem(AddressOf Answer, context)
        Loop
    End Sub

    Private Sub Answer(state As Object)
        Dim context = CType(state, HttpListenerContext)
        Dim reply As XElement
        Dim status = 200
        Try
            Dim input As Stream = context.Request.InputStream
            Dim encoding = If(context.Request.Headers("Content-Encoding"), "").ToLowerInvariant()
            If encoding.Contains("gzip") Then
                input = New GZipStream(input, CompressionMode.Decompress)
            ElseIf encoding.Contains("deflate") Then
                input = New DeflateStream(input, CompressionMode.Decompress)
            End If
            Dim request = XDocument.Load(input)
            SyncLock gate
                reply = Handle(request.Root)
            End SyncLock
        Catch fault As SoapFault
            reply = FaultEnvelope(fault.Code, fault.Message)
            status = 500
        Catch ex As Exception
            reply = FaultEnvelope("UNKNOWN_EXCEPTION", ex.Message)
            status = 500
        End Try
        Try
            Dim data = System.Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & reply.ToString(SaveOptions.DisableFormatting))
            Dim accept = If(context.Request.Headers("Accept-Encoding"), "").ToLowerInvariant()
            Dim response = context.Response
            response.StatusCode = status
            response.ContentType = "text/xml; charset=utf-8"
            If accept.Contains("gzip") OrElse accept.Contains("deflate") Then
                Dim packed As New MemoryStream()
                Dim gzip = accept.Contains("gzip")
                Using zip As Stream = If(gzip, CType(New GZipStream(packed, CompressionMode.Compress, True), Stream), New DeflateStream(packed, CompressionMode.Compress, True))
                    zip.Write(data, 0, data.Length)
                End Using
                data = packed.ToArray()
                response.AddHeader("Content-Encoding", If(gzip, "gzip", "deflate"))
            End If
            response.SendChunked = True
            response.OutputStream.Write(data, 0, data.Length)
            response.OutputStream.Close()
        Catch ex As Exception
            ' the client went away; nothing to answer
        End Try
    End Sub

    ''' <summary>Reads the envelope, runs the operation named by the body's first element and
    ''' wraps its results in xxxResponse, with a LimitInfoHeader once a session is known.</summary>
    Private Function Handle(envelope As XElement) As XElement
        Dim header = Child(envelope, "Header")
        Dim body = Child(envelope, "Body")
        Dim op = If(body Is Nothing, Nothing, body.Elements().FirstOrDefault())
        If op Is Nothing Then Throw New SoapFault("INVALID_OPERATION", "The request has no operation in its body")
        Dim name = op.Name.LocalName
        Dim session As Session = Nothing
        If name <> "login" Then session = RequireSession(header)
        Dim result = Run(name, op, header, session)
        Dim answer = New XElement(SoapNs + "Envelope",
            New XAttribute(XNamespace.Xmlns + "soapenv", SoapNs))
        If session IsNot Nothing Then
            answer.Add(New XElement(SoapNs + "Header",
                New XElement(EntNs + "LimitInfoHeader",
                    New XElement(EntNs + "limitInfo",
                        New XElement(EntNs + "current", session.Requests),
                        New XElement(EntNs + "limit", RequestLimit),
                        New XElement(EntNs + "type", "API REQUESTS")))))
        End If
        ' the prefixes go on the wrapper: the client reads the body apart from the envelope
        answer.Add(New XElement(SoapNs + "Body",
            New XElement(EntNs + (name & "Response"),
                New XAttribute(XNamespace.Xmlns + "xsi", XsiNs),
                New XAttribute(XNamespace.Xmlns + "sf", ObjNs),
                result)))
        Return answer
    End Function

    Private Function Run(name As String, op As XElement, header As XElement, session As Session) As Object
        Select Case name
            Case "login" : Return Login(op)
            Case "logout" : Return Logout(session)
            Case "invalidateSessions" : Return InvalidateSessions(op)
            Case "getUserInfo" : Return UserInfo(session.User)
            Case "getServerTimestamp" : Return Obj("result", Obj("timestamp", DateTime.UtcNow))
            Case "setPassword" : Return SetPassword(op)
            Case "resetPassword" : Return ResetPassword(op)
            Case "create" : Return Create(op)
            Case "update" : Return Update(op)
            Case "upsert" : Return Upsert(op)
            Case "delete" : Return Delete(op)
            Case "undelete" : Return Undelete(op)
            Case "emptyRecycleBin" : Return EmptyRecycleBin(op)
            Case "merge" : Return Merge(op)
            Case "retrieve" : Return Retrieve(op)
            Case "query" : Return Query(op, header, False)
            Case "queryAll" : Return Query(op, header, True)
            Case "queryMore" : Return QueryMore(op)
            Case "search" : Return Search(op)
            Case "getUpdated" : Return GetUpdated(op)
            Case "getDeleted" : Return GetDeleted(op)
            Case "convertLead" : Return ConvertLead(op)
            Case "process" : Return Process(op, session)
            Case "sendEmail" : Return SendEmail(op)
            Case "sendEmailMessage" : Return SendEmailMessage(op)
            Case "performQuickActions" : Return PerformQuickActions(op)
            Case "describeGlobal" : Return Obj("result", DescribeGlobalContent())
            Case "describeSObject" : Return DescribeSObject(Arg(op, "sObjectType"))
            Case "describeSObjects" : Return Args(op, "sObjectType").Select(Function(t) DescribeSObject(t)).ToList()
            Case "describeDataCategoryGroups" : Return DescribeDataCategoryGroups(op)
            Case "describeDataCategoryGroupStructures" : Return DescribeDataCategoryGroupStructures(op)
            Case "describeFlexiPages" : Return DescribeFlexiPages(op)
            Case "describeAppMenu" : Return DescribeAppMenu()
            Case "describeGlobalTheme" : Return DescribeGlobalTheme()
            Case "describeTheme" : Return DescribeTheme(op)
            Case "describeLayout" : Return DescribeLayout(op)
            Case "describeSoftphoneLayout" : Return DescribeSoftphoneLayout()
            Case "describeSearchLayouts" : Return DescribeSearchLayouts(op)
            Case "describeSearchScopeOrder" : Return DescribeSearchScopeOrder()
            Case "describeCompactLayouts" : Return DescribeCompactLayouts(op)
            Case "describeApprovalLayout" : Return DescribeApprovalLayout(op)
            Case "describeTabs" : Return DescribeTabs()
            Case "describeQuickActions" : Return DescribeQuickActions(op)
            Case "describeAvailableQuickActions" : Return DescribeAvailableQuickActions(op)
            Case "retrieveQuickActionTemplates" : Return RetrieveQuickActionTemplates(op)
        End Select
        Throw New SoapFault("INVALID_OPERATION", "No such operation: " & name)
    End Function

    ''' <summary>
    ''' Writes only faultcode and faultstring, unlike the platform, whose faults also carry a detail
    ''' element holding a typed fault with exceptionCode and exceptionMessage, so a client that
    ''' reads that detail finds nothing here.
    ''' </summary>
    Private Shared Function FaultEnvelope(code As String, message As String) As XElement
        Return New XElement(SoapNs + "Envelope",
            New XAttribute(XNamespace.Xmlns + "soapenv", SoapNs),
            New XElement(SoapNs + "Body",
                New XElement(SoapNs + "Fault",
                    New XAttribute(XNamespace.Xmlns + "sf", FaultNs),
                    New XElement("faultcode", "sf:" & code),
                    New XElement("faultstring", code & ": " & message))))
    End Function

    ' ---- reading requests: elements by local name, whatever their namespace ----

    Friend Shared Function Child(parent As XElement, localName As String) As XElement
        If parent Is Nothing Then Return Nothing
        Return parent.Elements().FirstOrDefault(Function(e) e.Name.LocalName = localName)
    End Function

    Friend Shared Function Children(parent As XElement, localName As String) As List(Of XElement)
        Return parent.Elements().Where(Function(e) e.Name.LocalName = localName).ToList()
    End Function

    Friend Shared Function IsNil(element As XElement) As Boolean
        Dim nil = element.Attribute(XsiNs + "nil")
        Return nil IsNot Nothing AndAlso (nil.Value = "true" OrElse nil.Value = "1")
    End Function

    ''' <summary>The text of a parameter element, Nothing when absent or nil.</summary>
    Friend Shared Function Arg(parent As XElement, localName As String) As String
        Dim e = Child(parent, localName)
        If e Is Nothing OrElse IsNil(e) Then Return Nothing
        Return e.Value
    End Function

    Friend Shared Function Args(parent As XElement, localName As String) As List(Of String)
        Return Children(parent, localName).Where(Function(e) Not IsNil(e)).Select(Function(e) e.Value).ToList()
    End Function

    Friend Shared Function Flag(parent As XElement, localName As String) As Boolean
        Dim v = Arg(parent, localName)
        Return v IsNot Nothing AndAlso (v.Trim() = "true" OrElse v.Trim() = "1")
    End Function

    ''' <summary>The local name of an element's xsi:type, Nothing when it has none.</summary>
    Friend Shared Function XsiType(element As XElement) As String
        Dim t = element.Attribute(XsiNs + "type")
        If t Is Nothing Then Return Nothing
        Dim v = t.Value.Trim()
        Return v.Substring(v.IndexOf(":"c) + 1)
    End Function

    ''' <summary>A header member's value. Header elements are found by local name; the member
    ''' by its local name or that name with a Field suffix (how Mono's WCF client writes it), at
    ''' any depth; a header with no child elements gives its own text.</summary>
    Friend Shared Function HeaderValue(header As XElement, headerName As String, memberName As String) As String
        Dim h = Child(header, headerName)
        If h Is Nothing Then Return Nothing
        Dim member = h.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = memberName OrElse e.Name.LocalName = memberName & "Field")
        If member IsNot Nothing Then Return If(IsNil(member), Nothing, member.Value.Trim())
        If h.HasElements Then Return Nothing
        Return h.Value.Trim()
    End Function

    ' ---- writing answers ----

    ''' <summary>An element in the enterprise namespace whose child elements are put in ordinal
    ''' order of their names, the order the clients' data classes declare them in.</summary>
    Friend Shared Function Obj(name As String, ParamArray content() As Object) As XElement
        Dim e = New XElement(EntNs + name, content)
        If Not e.HasElements Then Return e
        Dim ordered = e.Elements().OrderBy(Function(c) c.Name.LocalName, StringComparer.Ordinal).ToList()
        e.RemoveNodes()
        e.Add(ordered)
        Return e
    End Function

    ''' <summary>Elements of one name, one per value (an unwrapped array).</summary>
    Friend Shared Function Many(name As String, values As IEnumerable(Of String)) As List(Of XElement)
        If values Is Nothing Then Return New List(Of XElement)()
        Return values.Select(Function(v) New XElement(EntNs + name, v)).ToList()
    End Function

    Friend Shared Function ErrorXml(name As String, code As String, message As String) As XElement
        Return Obj(name, Obj("message", message), Obj("statusCode", code))
    End Function

    ''' <summary>A result with id and success, and an errors element when code is given.</summary>
    Friend Shared Function Outcome(id As String, code As String, message As String, ParamArray extra() As Object) As XElement
        Return Obj("result",
                   If(id Is Nothing, Nothing, Obj("id", id)),
                   Obj("success", code Is Nothing),
                   If(code Is Nothing, Nothing, ErrorXml("errors", code, message)),
                   extra)
    End Function

End Class

Module Program
    ''' <summary>mono SforceStandIn.exe port username password: serves until killed.</summary>
    Sub Main(args As String())
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: mono SforceStandIn.exe <port> <username> <password>")
            Environment.Exit(2)
        End If
        Dim server As New StandInServer(Integer.Parse(args(0)), args(1), args(2))
        server.Start()
        Console.WriteLine(server.Endpoint)
        Console.Out.Flush()
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
