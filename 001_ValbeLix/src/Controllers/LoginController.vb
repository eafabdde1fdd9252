Imports System.Web.Http

Namespace Controllers
    Public Class LoginController
        Inherits System.Web.Http.ApiController

        ' GET api/<controller>
        Public Function GetValues() As IEnumerable(Of String)
            Return New String() {"value1", "value2"}
        End Function

        ' GET api/<controller>/5
        Public Function GetValue(id As Integer) As String
            Return "value"
        End Function

        ' POST api/<controller>
        Public Function PostValue(<FromBody()> value As cLogin) As cAnmeldungok
            ' Any credentials other than the fixed pair get Nothing as the reply.
            PostValue = Nothing
            ' And is not short-circuiting, so both comparisons always run.
            If value?.username = "testuser" And value?.password = "<password>" Then
                ' This flag lives in a module, so every request and thread shares it.
                Anmeldungok = True
                PostValue = New cAnmeldungok(token)
            End If



        End Function

        ' PUT api/<controller>/5
        Public Sub PutValue(id As Integer, <FromBody()> value As String)


        End Sub

        ' DELETE api/<controller>/5
        Public Sub DeleteValue(id As Integer)

        End Sub
    End Class
End Namespace
