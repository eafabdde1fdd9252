Public Class cRequestRecipe
    ''' <summary>
    ''' The spelling reciptDefault is part of the contract, because request JSON binds by
    ''' property name.
    ''' </summary>
    Property reciptDefault As Boolean
    Property materialID As String
    Property uom As String
    Property amount As Double

End Class
