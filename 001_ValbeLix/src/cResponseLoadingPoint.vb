''' <summary>
''' This is one entry in the LoadingPoint reply. Unset fields are sent as null or false.
''' </summary>
Public Class cResponseLoadingPoint
    Property loadingPlace As String
    Property loadingPoint As String
    Property loadingPointrecommended As Boolean
End Class
