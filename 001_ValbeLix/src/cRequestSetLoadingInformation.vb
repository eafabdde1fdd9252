''' <summary>
''' This is the body for SetLoadingInformation POST and PUT. Every field is a plain string.
''' </summary>
Public Class cRequestSetLoadingInformation
    Property recipeId As String
    Property recipeDescription As String

    Property siloNo As String
    Property loadingPlace As String

    Property deliveryPosStatus As String
End Class
