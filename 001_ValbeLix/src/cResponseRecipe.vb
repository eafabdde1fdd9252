Public Class cResponseRecipe
    ''' <summary>
    ''' The seven arguments fill the properties below in order. For example, "1" becomes
    ''' loadingPlace and "SILO" becomes loadingPoint.
    ''' </summary>
    Public Sub New(_Id As String, _def As Boolean, _matid As String, _recdesc As String, _matdesc As String, _loadplac As String, _loadingpoint As String)
        recipeID = _Id
        recipeDefault = _def
        materialID = _matid
        recipeDescription = _recdesc
        materialDescription = _matdesc
        loadingPlace = _loadplac
        loadingPoint = _loadingpoint

    End Sub
    Property recipeID As String
    Property recipeDefault As Boolean
    Property materialID As String
    Property recipeDescription As String
    Property materialDescription As String
    Property loadingPlace As String
    Property loadingPoint As String
End Class
