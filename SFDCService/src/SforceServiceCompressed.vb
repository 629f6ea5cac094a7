' Sends the base web service proxy's calls with optional gzip compression in each direction,
' controlled by two flags that can be set in the constructor or later through properties. The
' flags are read afresh each time the proxy asks for a web request, so a change applies from the
' next call on. Response compression is left to the framework's automatic decompression on the
' HTTP request. Request compression swaps in a wrapper request that forwards every member to the
' real request and compresses only the request stream it returns.
Option Strict Off
Option Explicit On


Imports System
Imports System.Net
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization




Public Class SforceServiceCompressed
    Inherits SforceService
    
    ''' <summary>
    ''' Both flags start False, so an instance made with the parameterless constructor sends and
    ''' receives plain, uncompressed messages.
    ''' </summary>
    Private m_blnSendCompressedRequest As Boolean = false
    
    Private m_blnAcceptCompressedResponse As Boolean = false
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The flags are set after the base constructor runs, and nothing is sent during construction,
    ''' so they are in place before any call.
    ''' </summary>
    Public Sub New(ByVal sendCompressedRequest As Boolean, ByVal acceptCompressedResponse As Boolean)
        MyBase.New
        m_blnSendCompressedRequest = sendCompressedRequest
        m_blnAcceptCompressedResponse = acceptCompressedResponse
    End Sub
    
    Public Property SendCompressedRequest As Boolean
        Get
            Return m_blnSendCompressedRequest
        End Get
        Set
            m_blnSendCompressedRequest = value
        End Set
    End Property
    
    Public Property AcceptCompressedResponse As Boolean
        Get
            Return m_blnAcceptCompressedResponse
        End Get
        Set
            m_blnAcceptCompressedResponse = value
        End Set
    End Property
    
    ''' <summary>
    ''' The proxy calls this once per web method call and writes the message through whatever
    ''' request comes back, so the returned object decides how the body is encoded.
    ''' </summary>
    Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
        Dim request As System.Net.WebRequest = MyBase.GetWebRequest(uri)
        ' Only HttpWebRequest exposes AutomaticDecompression; any other request type is not
        ' touched here. Setting it also makes the request advertise gzip and deflate in
        ' Accept-Encoding.
        If m_blnAcceptCompressedResponse AndAlso TypeOf request Is System.Net.HttpWebRequest Then
            CType(request, System.Net.HttpWebRequest).AutomaticDecompression = (DecompressionMethods.GZip Or DecompressionMethods.Deflate)
        End If

        ' The body is compressed by the stream the wrapper hands out; the header says so.
        If m_blnSendCompressedRequest Then
            ' The header goes on the inner request before wrapping. The wrapper's Headers returns
            ' that same collection, so this header and any added later reach the request that is
            ' actually sent.
            request.Headers.Add("Content-Encoding", "gzip")
            ' If both flags are on, the wrapped inner request already has automatic decompression
            ' set, so responses read through the wrapper are still decompressed.
            Return New GZipRequest(request)
        End If

        Return request
    End Function

    ''' <summary>
    ''' Passes everything on to the request it wraps, but the request stream it gives out
    ''' gzip-compresses what is written to it. Closing that stream, as the proxy does after
    ''' writing the message, ends the gzip data and the request body.
    ''' </summary>
    Private Class GZipRequest
        Inherits System.Net.WebRequest

        ''' <summary>
        ''' The wrapper holds no other state. Every member reads or writes this request.
        ''' </summary>
        Private ReadOnly m_request As System.Net.WebRequest

        Public Sub New(ByVal request As System.Net.WebRequest)
            m_request = request
        End Sub

        ''' <summary>
        ''' The gzip stream is created without asking to leave the inner stream open, so closing it
        ''' also closes the real request stream.
        ''' </summary>
        Private Shared Function Compress(ByVal stream As System.IO.Stream) As System.IO.Stream
            Return New System.IO.Compression.GZipStream(stream, System.IO.Compression.CompressionMode.Compress)
        End Function

        Public Overrides Function GetRequestStream() As System.IO.Stream
            Return Compress(m_request.GetRequestStream())
        End Function

        ''' <summary>
        ''' The begin step passes straight through. Compression is added only when
        ''' EndGetRequestStream hands out the stream, so asynchronous callers get the same gzip body
        ''' as synchronous ones.
        ''' </summary>
        Public Overrides Function BeginGetRequestStream(ByVal callback As AsyncCallback, ByVal state As Object) As IAsyncResult
            Return m_request.BeginGetRequestStream(callback, state)
        End Function

        Public Overrides Function EndGetRequestStream(ByVal asyncResult As IAsyncResult) As System.IO.Stream
            Return Compress(m_request.EndGetRequestStream(asyncResult))
        End Function

        ''' <summary>
        ''' The response is returned as is, because only the outgoing body is compressed here.
        ''' </summary>
        Public Overrides Function GetResponse() As WebResponse
            Return m_request.GetResponse()
        End Function

        Public Overrides Function BeginGetResponse(ByVal callback As AsyncCallback, ByVal state As Object) As IAsyncResult
            Return m_request.BeginGetResponse(callback, state)
        End Function

        Public Overrides Function EndGetResponse(ByVal asyncResult As IAsyncResult) As WebResponse
            Return m_request.EndGetResponse(asyncResult)
        End Function

        Public Overrides Sub Abort()
            m_request.Abort()
        End Sub

        Public Overrides ReadOnly Property RequestUri As Uri
            Get
                Return m_request.RequestUri
            End Get
        End Property

        ''' <summary>
        ''' Forwarding these properties makes anything the proxy sets on the wrapper, such as
        ''' method, content type or timeout, apply to the inner request that goes over the wire.
        ''' </summary>
        Public Overrides Property Headers As WebHeaderCollection
            Get
                Return m_request.Headers
            End Get
            Set
                m_request.Headers = value
            End Set
        End Property

        Public Overrides Property Method As String
            Get
                Return m_request.Method
            End Get
            Set
                m_request.Method = value
            End Set
        End Property

        Public Overrides Property ContentType As String
            Get
                Return m_request.ContentType
            End Get
            Set
                m_request.ContentType = value
            End Set
        End Property

        Public Overrides Property Timeout As Integer
            Get
                Return m_request.Timeout
            End Get
            Set
                m_request.Timeout = value
            End Set
        End Property
    End Class
End Class
