Imports System.Net
Imports System.Net.Http
Imports System.Text
Imports System.Web.Http
Imports Xunit

''' <summary>
''' Each route group is called in process, with its routes set up by WebApiConfig.Register as
''' Global.asax does.
''' </summary>
Public Class ApiTests
    ''' <summary>
    ''' The client is shared by every test in the class and never disposed, and nothing it sends
    ''' opens a socket.
    ''' </summary>
    Private Shared ReadOnly Client As HttpClient = CreateClient()

    Private Shared Function CreateClient() As HttpClient
        Dim config As New HttpConfiguration()
        WebApiConfig.Register(config)
        ' With HttpServer as the handler, each request runs through routing and the controllers in
        ' memory, so the host in the address below is never contacted.
        Return New HttpClient(New HttpServer(config))
    End Function

    Private Shared Function Send(method As String, path As String, Optional json As String = Nothing) As HttpResponseMessage
        ' The api/ prefix is needed to match the route template that WebApiConfig registers.
        Dim request As New HttpRequestMessage(New HttpMethod(method), "http://127.0.0.1/api/" & path)
        If json IsNot Nothing Then request.Content = New StringContent(json, Encoding.UTF8, "application/json")
        ' Result blocks until the in-memory pipeline has answered.
        Return Client.SendAsync(request).Result
    End Function

    Private Shared Function Body(method As String, path As String, Optional json As String = Nothing) As String
        Dim response = Send(method, path, json)
        ' Each Body call also fails the test unless the status is 200, so callers only compare the
        ' text.
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    <Fact>
    Public Sub DataAnswersGetAndAcceptsTheOthers()
        Assert.Equal("[""value1"",""value2""]", Body("GET", "Data"))
        Assert.Equal("""value""", Body("GET", "Data/5"))
        ' The write verbs are only checked for an empty 204 reply, not for any effect.
        Assert.Equal(HttpStatusCode.NoContent, Send("POST", "Data", """x""").StatusCode)
        Assert.Equal(HttpStatusCode.NoContent, Send("PUT", "Data/5", """x""").StatusCode)
        Assert.Equal(HttpStatusCode.NoContent, Send("DELETE", "Data/5").StatusCode)
    End Sub

    <Fact>
    Public Sub LoginGivesTheTokenOnlyForTheTestUser()
        ' Only this name and password pair gives a token; a wrong password and a missing body both
        ' come back as the JSON literal null.
        Assert.Equal("{""token"":""testtoken""}", Body("POST", "Login", "{""username"":""testuser"",""password"":""<password>""}"))
        Assert.Equal("null", Body("POST", "Login", "{""username"":""testuser"",""password"":""wrong""}"))
        Assert.Equal("null", Body("POST", "Login"))
    End Sub

    <Fact>
    Public Sub RecipeGivesFourRecipesWith0818AsDefault()
        Dim recipes = Newtonsoft.Json.Linq.JArray.Parse(Body("POST", "Recipe", "{}"))
        ' Assert.Equal compares the sequences in order, so the order of the recipes is tested too,
        ' not just their set.
        Assert.Equal({"0817", "0816", "0818", "0819"}, recipes.Select(Function(r) CStr(r("recipeID"))))
        ' Exactly one recipe may carry the default flag.
        Assert.Equal({"0818"}, recipes.Where(Function(r) CBool(r("recipeDefault"))).Select(Function(r) CStr(r("recipeID"))))
    End Sub

    <Fact>
    Public Sub LoadingPointSendsTheRecipeBackInTheFirstEntry()
        ' The field name reciptID is sent as it stands; its value must come back as the
        ' loadingPoint of the first entry.
        Dim points = Newtonsoft.Json.Linq.JArray.Parse(Body("POST", "LoadingPoint", "{""reciptID"":""0817""}"))
        Assert.Equal(2, points.Count)
        Assert.Equal("0817", CStr(points(0)("loadingPoint")))
        Assert.Equal("[""Load1"",""Load2""]", Body("GET", "LoadingPoint"))
        Assert.Equal(2, Newtonsoft.Json.Linq.JArray.Parse(Body("POST", "LoadingPoint")).Count)
    End Sub

    <Fact>
    Public Sub SetLoadingInformationTakesTwoIds()
        Assert.Equal("[""Pos1"",""Pos2""]", Body("GET", "SetLoadingInformation"))
        ' Both route segments come back as strings in order, id first and then id2.
        Assert.Equal("[""5"",""2""]", Body("GET", "SetLoadingInformation/5/2"))
        Dim info = "{""recipeId"":""0815"",""siloNo"":""SILO""}"
        Assert.Equal(HttpStatusCode.NoContent, Send("POST", "SetLoadingInformation", info).StatusCode)
        Assert.Equal(HttpStatusCode.NoContent, Send("PUT", "SetLoadingInformation/5/2", info).StatusCode)
    End Sub

    <Fact>
    Public Sub DeliveryChangeTriggerCountsTheDeliveryNumber()
        ' The reply is the length of deliveryNr: "12345" has five characters and gives 5, while a
        ' missing body or an empty object gives 0.
        Assert.Equal("5", Body("POST", "deliveryChangeTrigger", "{""deliveryNr"":""12345""}"))
        Assert.Equal("0", Body("POST", "deliveryChangeTrigger"))
        Assert.Equal("0", Body("POST", "deliveryChangeTrigger", "{}"))
        Assert.Equal("[""Change1"",""Change2""]", Body("GET", "deliveryChangeTrigger"))
    End Sub

    <Fact>
    Public Sub DeliveryPosChangeTriggerWritesTheTime()
        ' Deleting the file first makes the read below see only what this call wrote; File.Delete
        ' does nothing when the file is absent.
        Dim file = "d:\web.txt"
        IO.File.Delete(file)
        ' The expected reply is an empty JSON string.
        Assert.Equal("""""", Body("POST", "deliveryPosChangeTrigger", "{""deliveryNr"":""1"",""deliveryPosNr"":""1"",""changeType"":""U""}"))
        ' Only checks that the file text parses as a date, not which date it is.
        Assert.True(Date.TryParse(IO.File.ReadAllText(file), Nothing))
    End Sub
End Class
