Imports System.Web.Http

Namespace Controllers
    ''' <summary>
    ''' The recipe list is fixed test data and does not depend on the request body.
    ''' </summary>
    Public Class RecipeController
        Inherits System.Web.Http.ApiController

        ' GET api/<controller>
        Public Function GetValues(<FromUri> value As String()) As String
        End Function

        ' GET api/<controller>/5
        Public Function GetValue(id As Integer) As String
        End Function

        ' POST api/<controller>
        Public Function PostValue(<FromBody()> value As cRequestRecipe) As cResponseRecipe()

            ' There are always four recipes. Only 0818 has recipeDefault set to True, and every
            ' entry uses loading place "1" and loading point "SILO".
            PostValue = {New cResponseRecipe("0817", False, "2569", "Beschreibung Rezept 0817", "Beschreibung Mat 1", "1", "SILO"),
                     New cResponseRecipe("0816", False, "2559", "Beschreibung Rezept 0816", "Beschreibung Mat 2", "1", "SILO"),
                     New cResponseRecipe("0818", True, "2559", "Beschreibung Rezept 0818", "Beschreibung Mat 2", "1", "SILO"),
                     New cResponseRecipe("0819", False, "2559", "Beschreibung Rezept 0819", "Beschreibung Mat 2", "1", "SILO")}

        End Function

        ' PUT api/<controller>/5
        Public Sub PutValue(id As Integer, <FromBody()> value As String)

        End Sub

        ' DELETE api/<controller>/5
        Public Sub DeleteValue(id As Integer)

        End Sub
    End Class
End Namespace
