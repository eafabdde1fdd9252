Imports System.Web.Http

Namespace Controllers
    ''' <summary>
    ''' GET returns fixed test values. POST reports the length of the delivery number it receives.
    ''' </summary>
    Public Class deliveryChangeTriggerController
        Inherits System.Web.Http.ApiController

        ' GET api/<controller>
        Public Function GetValues() As IEnumerable(Of String)
            Return New String() {"Change1", "Change2"}
        End Function

        ' GET api/<controller>/5
        Public Function GetValue(id As Integer) As String
            Return "value"
        End Function

        ' POST api/<controller>
        Public Function PostValue(<FromBody()> value As cRequestdeliveryChangeTrigger) As Object
            ' The reply is the number of characters in deliveryNr. For example, "12345" gives 5, and
            ' a post without a body or without deliveryNr gives 0.
            PostValue = Len(value?.deliveryNr)


        End Function

        ' PUT api/<controller>/5
        Public Sub PutValue(id As Integer, <FromBody()> value As String)

        End Sub

        ' DELETE api/<controller>/5
        Public Sub DeleteValue(id As Integer)

        End Sub
    End Class
End Namespace
