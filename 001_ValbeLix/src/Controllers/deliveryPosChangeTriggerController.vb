Imports System.Web.Http

Namespace Controllers
    Public Class deliveryPosChangeTriggerController
        Inherits System.Web.Http.ApiController

        ' GET api/<controller>
        Public Function GetValues() As IEnumerable(Of String)
            Return New String() {"Pos1", "Pos2"}
        End Function

        ' GET api/<controller>/5
        Public Function GetValue(id As Integer) As String
            Return "value"
        End Function

        ' POST api/<controller>
        Public Function PostValue(<FromBody()> value As cRequestdeliveryPosChangeTrigger) As String
            ' Any exception from writing the file is caught and dropped, and the reply is then
            ' Nothing instead of an empty string.
            Try
                ' The file is opened for overwrite, so it only ever holds the time of the most
                ' recent post.
                Dim sw As New IO.StreamWriter("d:\web.txt")
                sw.Write(Now.ToString())
                sw.Close()
                PostValue = ""
            Catch ex As Exception

            End Try

        End Function

        ' PUT api/<controller>/5
        Public Sub PutValue(id As Integer, <FromBody()> value As String)

        End Sub

        ' DELETE api/<controller>/5
        Public Sub DeleteValue(id As Integer)

        End Sub
    End Class

End Namespace
