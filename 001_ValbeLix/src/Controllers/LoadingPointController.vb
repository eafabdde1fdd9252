Imports System.Net.Http
Imports System.Web.Http

Namespace Controllers
    Public Class LoadingPointController
        Inherits System.Web.Http.ApiController

        ' GET api/<controller>
        Public Function GetValues() As IEnumerable(Of String)
            Return New String() {"Load1", "Load2"}
        End Function

        ' GET api/<controller>/5
        Public Function GetValue(id As Integer) As String
            Return "value"
        End Function

        ' POST api/<controller>
        Public Function PostValue(<FromBody()> value As cRequestLoadingPoint) As cResponseLoadingPoint()
            ' There are always two entries. Only the first gets a value, and the second keeps
            ' default empty fields.
            PostValue = {New cResponseLoadingPoint, New cResponseLoadingPoint}

            ' The request's reciptID is sent back as the first entry's loadingPoint.
            PostValue.First().loadingPoint = value?.reciptID

        End Function

        ' PUT api/<controller>/5
        Public Sub PutValue(id As Integer, <FromBody()> value As String)
        End Sub

        ' DELETE api/<controller>/5
        Public Sub DeleteValue(id As Integer)

        End Sub
    End Class

End Namespace
