Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports Newtonsoft.Json.Linq

''' <summary>
''' Stand-in for the plant's web API server, which can't be had here. It answers the routes that
''' LorreVia's Form1 calls, on 127.0.0.1 (port 9090 unless given), keeping its delivery positions
''' and weighbridges in memory as loaded from seed.json beside it.
''' </summary>
Module Program
    ' The host name in the form's URL; it is answered too where the hosts file points it here.
    Const PlantHost As String = "appserver01.plant.example"

    ReadOnly Tokens As New HashSet(Of String)
    Dim Positions As JArray
    Dim Weighbridges As JArray

    Sub Main(args As String())
        Dim port = If(args.Length > 0, args(0), "9090")
        Dim seed = JObject.Parse(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.json")))
        Positions = CType(seed("deliveryPositions"), JArray)
        Weighbridges = CType(seed("weighbridges"), JArray)

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        Try
            If Dns.GetHostAddresses(PlantHost).Any(Function(a) IPAddress.IsLoopback(a)) Then listener.Prefixes.Add("http://" & PlantHost & ":" & port & "/")
        Catch ex As SocketException
        End Try
        listener.Start()
        Console.WriteLine("Plant server stand-in on http://127.0.0.1:" & port)
        Do
            Dim context = listener.GetContext()
            Dim body As String
            Using reader As New StreamReader(context.Request.InputStream)
                body = reader.ReadToEnd()
            End Using
            Dim reply = Answer(context.Request.HttpMethod, context.Request.Url.AbsolutePath.Trim("/"c), context.Request.Headers("Authorization"), body)
            Dim bytes = Encoding.UTF8.GetBytes(reply.Item2.ToString(Newtonsoft.Json.Formatting.None))
            context.Response.StatusCode = reply.Item1
            context.Response.ContentType = "application/json"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    Function Answer(method As String, route As String, authorization As String, body As String) As (Integer, JToken)
        If method & " " & route = "POST auth/login" Then
            Dim login = JObject.Parse(body)
            If String.IsNullOrEmpty(login.Value(Of String)("username")) OrElse String.IsNullOrEmpty(login.Value(Of String)("password")) Then
                Return (401, Problem("username and password are required"))
            End If
            Dim token = Guid.NewGuid().ToString("N")
            Tokens.Add(token)
            Return (200, New JObject From {{"token", token}})
        End If

        If authorization Is Nothing OrElse Not authorization.StartsWith("Bearer ") OrElse Not Tokens.Contains(authorization.Substring(7)) Then
            Return (401, Problem("no valid token"))
        End If

        Select Case method & " " & route
            Case "POST bag/data/trans/listDeliveryPos"
                Return (200, New JArray(Positions.Where(Function(p) Not Weighed(p))))
            Case "POST bag/data/trans/listHistDeliveryPos"
                Return (200, New JArray(Positions.Where(AddressOf Weighed)))
            Case "POST bag/hardware/weighbridge/listWeighbridges"
                Return (200, Weighbridges)
        End Select

        Dim parts = route.Split("/"c)
        If parts.Length <> 6 Then Return (404, Problem("unknown route"))
        Dim position = Positions.FirstOrDefault(Function(p) p.Value(Of String)("deliveryNr") = parts(4) AndAlso p.Value(Of String)("deliveryPosNr") = parts(5))
        Dim values = If(body = "", New JObject, JObject.Parse(body))

        Select Case method & " " & String.Join("/", parts, 0, 4)
            Case "PUT bag/data/trans/setLoadingInformation"
                If position Is Nothing Then Return (404, Problem("unknown delivery position"))
                For Each name In {"recipeID", "recipeDescription", "siloNo", "loadingPlace", "deliveryPosStatus"}
                    position(name) = values(name)
                Next
                Return (200, position)
            Case "POST bag/process/weighing/createNetLoading"
                If position Is Nothing Then Return (404, Problem("unknown delivery position"))
                If Not Weighbridges.Any(Function(w) w.Value(Of String)("weighbridgeNo") = values.Value(Of String)("weighbridgeNo")) Then
                    Return (400, Problem("unknown weighbridge"))
                End If
                Dim weight As Double
                If Not Double.TryParse(values.Value(Of String)("weight"), NumberStyles.Float, CultureInfo.InvariantCulture, weight) Then
                    Return (400, Problem("weight is no number"))
                End If
                position("weight") = weight
                For Each name In {"weighbridgeNo", "legalNo", "weighingDateTime"}
                    position(name) = values(name)
                Next
                Return (200, position)
        End Select
        Return (404, Problem("unknown route"))
    End Function

    Function Weighed(position As JToken) As Boolean
        Return position("weight") IsNot Nothing
    End Function

    Function Problem(message As String) As JObject
        Return New JObject From {{"error", message}}
    End Function
End Module
