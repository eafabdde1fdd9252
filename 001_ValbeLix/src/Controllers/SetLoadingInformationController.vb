Imports System.Web.Http

Namespace Controllers
    ''' <summary>
    ''' Only the GET methods answer. POST and PUT take loading information but store nothing.
    ''' </summary>
    Public Class SetLoadingInformationController
        Inherits System.Web.Http.ApiController

        ' GET api/<controller>
        Public Function GetValues() As IEnumerable(Of String)
            Return New String() {"Pos1", "Pos2"}
        End Function
        ' GET api/<controller>/5
        Public Function GetValue(id As Integer) As String
            Return "value"
        End Function
        ' GET api/<controller>/5/2
        Public Function GetValue(id As Integer, id2 As Integer) As IEnumerable(Of String)
            ' Both route values are echoed back as text. For example, 5 and 2 give {"5", "2"}.
            Return New String() {id.ToString, id2.ToString}
        End Function

        ' POST api/<controller>
        Public Sub PostValue(<FromBody()> value As cRequestSetLoadingInformation)

        End Sub

        ' PUT api/<controller>/5
        Public Sub PutValue(id As Integer, id2 As Integer, <FromBody()> value As cRequestSetLoadingInformation)

        End Sub

        ' DELETE api/<controller>/5
        Public Sub DeleteValue(id As Integer)

        End Sub
    End Class
End Namespace
