Imports System.Web.Http

Namespace Controllers
    ''' <summary>
    ''' GET answers with fixed test values. POST, PUT and DELETE accept input but keep nothing.
    ''' </summary>
    Public Class DataController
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
        Public Sub PostValue(<FromBody()> value As String)

        End Sub

        ' PUT api/<controller>/5
        Public Sub PutValue(id As Integer, <FromBody()> value As String)

        End Sub

        ' DELETE api/<controller>/5
        Public Sub DeleteValue(id As Integer)

        End Sub
    End Class
End Namespace
