Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' The calls of the plant's web API that Form1 makes. Each sends JSON to url &amp; "/" &amp; path and
''' puts the reply body, whatever its status, into retstring.
''' </summary>
Public Module WebApi
    ''' <summary>
    ''' The functions below take their own url parameter, which hides this field inside them.
    ''' </summary>
    Public url As String
    Public DictLogin As New Dictionary(Of String, String)
    ''' <summary>
    ''' Each Send overwrites this, so it holds only the body of the latest reply.
    ''' </summary>
    Public retstring As String

    ''' <summary>
    ''' Posts the login values and returns the token of the reply, or Nothing when it has none.
    ''' </summary>
    Public Function Login(url As String, path As String, credentials As Dictionary(Of String, String)) As String
        Send("POST", url & "/" & path, credentials, Nothing)
        ' Parse throws when the reply is not a JSON object, such as an empty body; a reply object
        ' without a token key gives Nothing.
        Return JObject.Parse(retstring).Value(Of String)("token")
    End Function

    Public Sub ListHistDeliveryPos(url As String, path As String, token As String)
        ' An empty request object is serialized as the body, so the POST always has content.
        Send("POST", url & "/" & path, New cRequestListHistDeliveryPos, "Bearer " & token)
    End Sub

    Public Sub ListDeliveryPos(url As String, path As String, token As String)
        Send("POST", url & "/" & path, New cRequestlistdeliveryPos, "Bearer " & token)
    End Sub

    Public Sub SetLoadingInformation(url As String, path As String, token As String, param As Dictionary(Of String, String), delnr As String, delposnr As String)
        ' The path is joined to delnr without a slash, so it must end in one; "x/" with 0000363
        ' and 01 gives url/x/0000363/01.
        Send("PUT", url & "/" & path & delnr & "/" & delposnr, param, "Bearer " & token)
    End Sub

    Public Sub GetWeighBridge(url As String, path As String, token As String, param As Dictionary(Of String, String))
        Send("POST", url & "/" & path, param, "Bearer " & token)
    End Sub

    Public Sub CreateNetLoad(url As String, path As String, token As String, param As Dictionary(Of String, String), delnr As String, delposnr As String)
        Send("POST", url & "/" & path & delnr & "/" & delposnr, param, "Bearer " & token)
    End Sub

    Private Sub Send(method As String, address As String, body As Object, authorization As String)
        Dim request = CType(WebRequest.Create(address), HttpWebRequest)
        request.Method = method
        request.ContentType = "application/json"
        ' Login passes Nothing here, so only the later calls carry the Bearer header.
        If authorization IsNot Nothing Then request.Headers("Authorization") = authorization
        Dim bytes = Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(body))
        Using stream = request.GetRequestStream()
            stream.Write(bytes, 0, bytes.Length)
        End Using
        Dim response As WebResponse
        Try
            ' GetResponse throws on an error status; taking the exception's reply keeps its body,
            ' such as an error object, for retstring, while failures with no reply at all still
            ' propagate.
            response = request.GetResponse()
        Catch ex As WebException When ex.Response IsNot Nothing
            response = ex.Response
        End Try
        Using reader As New StreamReader(response.GetResponseStream())
            retstring = reader.ReadToEnd()
        End Using
        response.Close()
    End Sub
End Module
