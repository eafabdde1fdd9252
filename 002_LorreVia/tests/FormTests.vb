Imports System.Net
Imports System.Net.Sockets
Imports LorreVia
Imports Newtonsoft.Json.Linq
Imports Xunit

''' <summary>
''' Each test opens Form1 against a fresh plant server stand-in on a free loopback port and clicks
''' its buttons as a user would.
''' </summary>
Public Class FormTests
    Implements IDisposable

    Private ReadOnly Server As Process
    Private ReadOnly Url As String

    Public Sub New()
        ' Port 0 lets the system pick a free port, which is released again so the server process
        ' can bind it.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Url = "http://127.0.0.1:" & port
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PlantServer.exe")
        ' The server runs under mono with the port as its only argument; its output is redirected
        ' so the next line can wait on it.
        Server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Waiting for the first output line keeps the form from calling before the server has
        ' started listening.
        Server.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit builds a new instance per test, so each test gets and then kills its own server
        ' with its own data.
        Server.Kill()
    End Sub

    Private Function Open(Optional password As String = "<password>") As Form1
        ' The login values are read once at load into a module that outlives each form.
        DictLogin.Clear()
        Dim form As New Form1
        Field(form, "TxtURL").Text = Url
        Field(form, "txtpw").Text = password
        ' Show raises Load, which reads the URL and password just set into the login values.
        form.Show()
        Return form
    End Function

    Private Shared Function Field(form As Form, name As String) As Control
        ' Find also searches nested containers, and Single fails the test unless exactly one
        ' control has the name.
        Return form.Controls.Find(name, True).Single()
    End Function

    Private Shared Function Click(form As Form, button As String) As String
        CType(Field(form, button), Button).PerformClick()
        ' Every button writes its result into TextBox1, which is read back as the reply.
        Return Field(form, "TextBox1").Text
    End Function

    Private Shared Function Positions(form As Form, button As String) As IEnumerable(Of String)
        ' Each position becomes a key such as "0000363/01".
        Return JArray.Parse(Click(form, button)).Select(Function(p) p.Value(Of String)("deliveryNr") & "/" & p.Value(Of String)("deliveryPosNr"))
    End Function

    <Fact>
    Public Sub LoginShowsATokenOnlyWithAPassword()
        Using form = Open()
            Click(form, "ButLogin")
            ' The server gives a token only when both username and password are non-empty.
            Assert.NotEmpty(Field(form, "txttoken").Text)
        End Using
        Using form = Open("")
            Click(form, "ButLogin")
            Assert.Empty(Field(form, "txttoken").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ListDeliveryPosShowsOpenPositionsAfterLogin()
        Using form = Open()
            ' Before login the form shows the server's 401 error body.
            Assert.Contains("no valid token", Click(form, "ButDeliveryPos"))
            Click(form, "ButLogin")
            Assert.Contains("0000363/01", Positions(form, "ButDeliveryPos"))
        End Using
    End Sub

    <Fact>
    Public Sub SetLoadingInformationStoresRecipeAndSilo()
        Using form = Open()
            Click(form, "ButLogin")
            ' The values sent come from the form itself, so 0815 and SILO must be the recipe and
            ' silo it fills in.
            Click(form, "ButVerladebeginn")
            Dim position = JArray.Parse(Click(form, "ButDeliveryPos")).Single(Function(p) p.Value(Of String)("deliveryNr") = "0000363" AndAlso p.Value(Of String)("deliveryPosNr") = "01")
            Assert.Equal("0815", position.Value(Of String)("recipeID"))
            Assert.Equal("SILO", position.Value(Of String)("siloNo"))
        End Using
    End Sub

    <Fact>
    Public Sub GetWeighbridgeShowsBoth()
        Using form = Open()
            Click(form, "ButLogin")
            ' The weighbridges come back in the server's stored order.
            Assert.Equal({"1", "2"}, JArray.Parse(Click(form, "Button1")).Select(Function(w) w.Value(Of String)("weighbridgeNo")))
        End Using
    End Sub

    <Fact>
    Public Sub CreateNetLoadWeighsThePositionOnAKnownWeighbridge()
        Using form = Open()
            Click(form, "ButLogin")
            ' An unknown weighbridge is refused with 400, so the position must stay open.
            Field(form, "txtweighbridge").Text = "1753A"
            Click(form, "Button2")
            Assert.Contains("0000363/01", Positions(form, "ButDeliveryPos"))

            Field(form, "txtweighbridge").Text = "1"
            Field(form, "txtweight").Text = "26369"
            Click(form, "Button2")
            ' Once a weight is stored, the position counts as weighed, so it moves from the open
            ' list to the history list.
            Assert.Contains("26369", Click(form, "ButListHistDeliveryPos"))
            Assert.Contains("0000363/01", Positions(form, "ButListHistDeliveryPos"))
            Assert.DoesNotContain("0000363/01", Positions(form, "ButDeliveryPos"))
        End Using
    End Sub
End Class
