' Sends form-encoded POST data to a web address and keeps the text reply. A caller sets URL and
' PostData, then calls Connect, which builds a POST request, has SendData write the body and has
' GetXMLResponse read the reply into _rsp, which XMLResponse exposes. URL must be set before
' Connect, because the request is created from it first. Errors at each stage go to a message box,
' and most also go to error.log through WriteToFile.
Imports System.Net
Imports System.IO
Imports System.Text
Imports System.Xml

Public Class WebBridge

    ''' <summary>
    ''' This is read once, when the bridge is created, so later changes to MainForm.phpPassword do
    ''' not reach an existing instance.
    ''' </summary>
    Private _acc As String = MainForm.phpPassword
    Private _url As String
    Private _pdata As Object
    Private _rsp As String
    Private Writer As New WriteToFile

    Public ReadOnly Property Account() As String
        Get
            Account = _acc
        End Get
    End Property

    Public Property URL() As String
        Get
            URL = _url
        End Get
        Set(ByVal Value As String)
            _url = Value
        End Set
    End Property

    Public Property PostData() As Object
        Get
            ' Every post body starts with the URL-encoded account. With Account "x" and data "id=5",
            ' the body is "acc=x&id=5". The data goes in as given, so its values must already be URL-encoded.
            PostData = "acc=" + System.Web.HttpUtility.UrlEncode(Account) + "&" & _pdata
        End Get
        Set(ByVal Value As Object)
            _pdata = Value
        End Set
    End Property

    Public ReadOnly Property XMLResponse() As String
        Get
            XMLResponse = _rsp
        End Get
    End Property

    'Funcoes
    'Connect
    Public Sub Connect()
        Dim strSite As String = URL()
        Dim req As WebRequest = WebRequest.Create(strSite)
        Dim WebEx1, WebEx2, WebEx3 As Exception

        'Configura as propriedades da requisicao
        Try
            With req
                .Method = "POST"
                .ContentType = "application/x-www-form-urlencoded"
            End With
        Catch WebEx1
            Writer.WriteError("Error Bridge Connection: " & WebEx1.Message)
            MessageBox.Show("Error Bridge Connection: " & WebEx1.Message)
        End Try

        'Envia os dados
        Try
            ' Reading PostData here builds the full body, with the account first.
            SendData(req, PostData)
        Catch WebEx2
            Writer.WriteError("Error Bridge Send Data: " & WebEx2.Message)
            MessageBox.Show("Error Bridge Send Data: " & WebEx2.Message)
        End Try

        'Recupera os dados
        Try
            ' The reply is read even if an earlier step failed; a failed read leaves _rsp as
            ' Nothing.
            req.Timeout = 10000
            _rsp = GetXMLResponse(req)
        Catch WebEx3
            MessageBox.Show("Error Assign XML Response: " & WebEx3.Message)
        End Try

    End Sub

    'SendData
    Private Sub SendData(ByRef req As WebRequest, ByVal data As String)
        ' ASCII gives one byte per character, so the body "acc=x&id=5" becomes 10 bytes, and 10 is
        ' the ContentLength.
        Dim b() As Byte = Encoding.ASCII.GetBytes(data)
        Dim reqstream As Stream

        ' ContentLength has to be set before the request stream is opened.
        req.ContentLength = b.Length

        reqstream = req.GetRequestStream()
        Try
            reqstream.Write(b, 0, b.Length)
        Finally
            ' The body is only complete once the stream is closed, which GetResponse needs.
            reqstream.Close()
        End Try
    End Sub

    'GetResponseData
    Private Function GetXMLResponse(ByRef req As WebRequest) As String
        Dim resp As WebResponse
        Dim respstream As Stream
        Dim resps As StreamReader

        Try
            ' If this fails, nothing is assigned, so the function returns Nothing.
            resp = req.GetResponse()
            respstream = resp.GetResponseStream()
            ' Encoding.Default decodes with the system's default code page, not with any charset
            ' the server declares.
            resps = New StreamReader(respstream, Encoding.Default)
            GetXMLResponse = resps.ReadToEnd()
        Catch e As Exception
            Writer.WriteError("XMLRead error: " & e.Message)
            MessageBox.Show("XMLRead error: " & e.Message)
        Finally
            ' Closing the reader also closes the response stream; closing resp then frees the
            ' connection.
            If resps IsNot Nothing Then resps.Close()
            If resp IsNot Nothing Then resp.Close()
        End Try

    End Function

End Class
