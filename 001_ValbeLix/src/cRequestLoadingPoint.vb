Public Class cRequestLoadingPoint
    ''' <summary>
    ''' The spelling reciptID is part of the contract, and JSON bodies must use it to bind.
    ''' </summary>
    Property reciptID As String
    Property loadingPointRecommended As Boolean
    Property uom As String
    Property amount As Double
End Class
