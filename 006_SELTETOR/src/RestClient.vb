Imports System.Net
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security

''' <summary>
''' Provide configuration to make get, post [JSON]
''' </summary>
''' <remarks></remarks>
Friend Class RestClient
    ''' <summary>
    ''' Get/Set path of method will be called
    ''' </summary>
    ''' <value>Get/Set String - EndPoint</value>
    ''' <remarks></remarks>
    Public Property EndPoint() As String
        Get
            Return m_EndPoint
        End Get
        Set
            m_EndPoint = Value
        End Set
    End Property
    Private m_EndPoint As String = String.Empty

    ''' <summary>
    ''' Get/Set Verb will be called
    ''' </summary>
    ''' <value>Get/Set HttpVerb - Method</value>
    ''' <remarks></remarks>
    Public Property Method() As HttpVerb
        Get
            Return m_Method
        End Get
        Set
            m_Method = Value
        End Set
    End Property
    ''' <summary>
    ''' POST is the default, so callers that read data must set Method to GET first.
    ''' </summary>
    Private m_Method As HttpVerb = HttpVerb.POST

    ''' <summary>
    ''' Get/Set how content will be provide
    ''' </summary>
    ''' <value>Get/Set String - ContentType [json, html, ...]</value>
    ''' <remarks></remarks>
    Public Property ContentType() As String
        Get
            Return m_ContentType
        End Get
        Set
            m_ContentType = Value
        End Set
    End Property
    ''' <summary>
    ''' This charset matches the iso-8859-1 bytes written for a POST body below.
    ''' </summary>
    Private m_ContentType As String = "application/json; charset=iso-8859-1"

    ''' <summary>
    ''' Get/Set string content to inform post
    ''' </summary>
    ''' <value>Get/Set String - PostData</value>
    ''' <remarks></remarks>
    Public Property PostData() As String
        Get
            Return m_PostData
        End Get
        Set
            m_PostData = Value
        End Set
    End Property
    Private m_PostData As String = String.Empty

    ''' <summary>
    ''' Get a collection of Headers, to add a cutom header. Like = m_Header.Add("key", "value")
    ''' </summary>
    ''' <value>Get/Set = Dictionary(Of String, String) header, with Key and Value</value>
    ''' <remarks></remarks>
    Public ReadOnly Property Headers() As IDictionary(Of String, String)
        Get
            Return m_Header
        End Get
    End Property
    ''' <summary>
    ''' Headers stay on the instance and are sent with every later request it makes.
    ''' </summary>
    Private m_Header As New Dictionary(Of String, String)

    ''' <summary>
    ''' Get StatusCode of the response
    ''' </summary>
    ''' <value>Get - StatusCode</value>
    ''' <remarks></remarks>
    Public ReadOnly Property StatusCode() As HttpStatusCode
        Get
            Return m_StatusCode
        End Get
    End Property
    ''' <summary>
    ''' Holds the status of the last response and starts at 0. A failure with no HTTP response
    ''' leaves the previous value in place.
    ''' </summary>
    Private m_StatusCode As HttpStatusCode

    ''' <summary>
    ''' Create RestClient, providing endpoint
    ''' </summary>
    ''' <param name="endpoint">String - EndPoint</param>
    ''' <remarks></remarks>
    Public Sub New(endpoint As String)
        Me.EndPoint = endpoint
    End Sub

    ''' <summary>
    ''' Make call EndPoint
    ''' </summary>
    ''' <returns>String as result</returns>
    ''' <remarks></remarks>
    Public Function MakeRequest() As String
        Return MakeRequest(String.Empty)
    End Function

    ''' <summary>
    ''' Make call EndPoint + Params
    ''' </summary>
    ''' <param name="parameters">String as params to add at endpoint</param>
    ''' <returns>String as result</returns>
    ''' <remarks></remarks>
    Public Function MakeRequest(parameters As String) As String
        ' parameters is appended as is, with no separator or escaping, so callers supply the
        ' leading slash.
        Dim request = DirectCast(WebRequest.Create([String].Concat(EndPoint, parameters)), HttpWebRequest)
        request.Method = Method.ToString()
        ' Starts at 0 so requests without a body send none. It is replaced below when a POST body
        ' exists.
        request.ContentLength = 0
        request.ContentType = ContentType

        For Each item As String In m_Header.Keys
            request.Headers.Add(item, m_Header.Item(item))
        Next

        ' Only POST sends a body, so PostData is ignored for GET, PUT and DELETE.
        If (Not String.IsNullOrEmpty(PostData)) AndAlso (Method = HttpVerb.POST) Then
            Dim isoEncoding = Encoding.GetEncoding("iso-8859-1")
            Dim postByteArray As Byte() = isoEncoding.GetBytes(PostData)

            request.ContentLength = postByteArray.Length

            ' ServicePointManager is process-wide, so this callback applies to every HTTPS
            ' connection in the process, not just this request.
            System.Net.ServicePointManager.ServerCertificateValidationCallback = New RemoteCertificateValidationCallback(AddressOf AcceptAllCertifications)


            Using dataStream = request.GetRequestStream()
                dataStream.Write(postByteArray, 0, postByteArray.Length)
            End Using
        End If

        Try

            ' GetResponse throws a WebException for error statuses, so for those the status is
            ' captured in the Catch.
            Using response = DirectCast(request.GetResponse(), HttpWebResponse)
                m_StatusCode = response.StatusCode
                Using stream = response.GetResponseStream()
                    If stream IsNot Nothing Then
                        Using reader = New StreamReader(stream)
                            Return reader.ReadToEnd()
                        End Using
                    End If
                    Return [String].Empty
                End Using
            End Using
        Catch ex As System.Net.WebException
            ' The message box blocks the calling thread until the user closes it, before the
            ' exception moves on.
            MsgBox([String].Concat(EndPoint, parameters, " | Erro: ", ex.Message))
            ' ex.Response is Nothing when no HTTP reply arrived, such as on a connection failure.
            If TypeOf ex.Response Is HttpWebResponse Then
                m_StatusCode = DirectCast(ex.Response, HttpWebResponse).StatusCode
            End If
            If ex.Response IsNot Nothing Then ex.Response.Close()
            ' A bare Throw keeps the original stack trace.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when there are no policy errors.
    ''' </summary>
    Private Function AcceptAllCertifications(ByVal sender As Object, ByVal certification As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        '  this function accepts only certificates without policy errors.
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

End Class

''' <summary>
''' The names must be exact HTTP verbs because request.Method uses ToString. GET needs brackets
''' because it is a keyword.
''' </summary>
Public Enum HttpVerb
    [GET] = 0
    POST = 1
    PUT = 2
    DELETE = 3
End Enum
