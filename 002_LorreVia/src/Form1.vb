''' <summary>
''' Windows form that drives a token-authenticated web service by hand: on load it copies the URL
''' and login fields into the shared url and DictLogin, the login button stores the returned token,
''' and every other button passes url, a route and that token to a helper. Login must run first,
''' since the other calls read token. Buttons that show results read retstring after their helper
''' returns.
''' </summary>
Public Class Form1
    Public token As String

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Values are read once at load, so later edits to these boxes never reach url or
            ' DictLogin. Any exception, such as Dictionary.Add on a key DictLogin already holds,
            ' is swallowed.
            url = TxtURL.Text
            DictLogin.Add("username", txtuser.Text)
            DictLogin.Add("password", txtpw.Text)
            DictLogin.Add("buchungskreis", txtBuchungskreis.Text)
            DictLogin.Add("werk_code", txtwerk.Text)
            DictLogin.Add("prgref", txtprg.Text)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ButLogin_Click(sender As Object, e As EventArgs) Handles ButLogin.Click
        token = Login(url, "auth/login", DictLogin)
        txttoken.Text = token
    End Sub

    Private Sub ButListHistDeliveryPos_Click(sender As Object, e As EventArgs) Handles ButListHistDeliveryPos.Click
        ListHistDeliveryPos(url, "bag/data/trans/listHistDeliveryPos", token)
        TextBox1.Text = retstring
    End Sub

    Private Sub ButDeliveryPos_Click(sender As Object, e As EventArgs) Handles ButDeliveryPos.Click
        ListDeliveryPos(url, "bag/data/trans/listDeliveryPos", token)
        TextBox1.Text = retstring
    End Sub

    Private Sub ButVerladebeginn_Click(sender As Object, e As EventArgs) Handles ButVerladebeginn.Click
        ' Apart from the delivery and position numbers taken from the text boxes, all loading
        ' values are fixed.
        Dim param As New Dictionary(Of String, String)
        param.Add("recipeID", "0815")
        param.Add("recipeDescription", "8/16")
        param.Add("siloNo", "SILO")
        param.Add("loadingPlace", "SILO")
        param.Add("deliveryPosStatus", "B")
        SetLoadingInformation(url, "bag/data/trans/setLoadingInformation/", token, param, txtdelnr.Text, txtdelposnr.Text)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim param As New Dictionary(Of String, String)
        ' No filter parameters are added, so the helper gets an empty dictionary.
        GetWeighBridge(url, "bag/hardware/weighbridge/listWeighbridges", token, param)
        TextBox1.Text = retstring
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim param As New Dictionary(Of String, String)
        param.Add("weighbridgeNo", txtweighbridge.Text)
        param.Add("weight", txtweight.Text)
        param.Add("legalNo", "0816")
        param.Add("weighingDateTime", "2023-08-23T10:45:40.379Z")
        CreateNetLoad(url, "bag/process/weighing/createNetLoading/", token, param, txtdelnr.Text, txtdelposnr.Text)
    End Sub

    Private Sub txtweighbridge_TextChanged(sender As Object, e As EventArgs) Handles txtweighbridge.TextChanged

    End Sub
End Class
