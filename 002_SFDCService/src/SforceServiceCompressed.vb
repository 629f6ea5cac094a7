Option Strict Off
Option Explicit On


Imports System
Imports System.Net
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization




''' <summary>
''' Adds opt-in compression switches on top of the SforceService proxy.
''' </summary>
Public Class SforceServiceCompressed
    Inherits SforceService
    
    Private m_blnSendCompressedRequest As Boolean = false
    
    Private m_blnAcceptCompressedResponse As Boolean = false
    
    Public Sub New()
        MyBase.New
    End Sub
    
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
    ''' The flag is read for each new request, so changing AcceptCompressedResponse affects
    ''' later calls without building a new client.
    ''' </summary>
    Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
        Dim request As System.Net.WebRequest = MyBase.GetWebRequest(uri)
        ' Only HttpWebRequest exposes AutomaticDecompression; any other request type is
        ' returned unchanged. Setting it also makes the request advertise gzip and deflate in
        ' Accept-Encoding.
        If m_blnAcceptCompressedResponse AndAlso TypeOf request Is System.Net.HttpWebRequest Then
            CType(request, System.Net.HttpWebRequest).AutomaticDecompression = (DecompressionMethods.GZip Or DecompressionMethods.Deflate)
        End If

        Return request
    End Function
End Class
