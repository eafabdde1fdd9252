''' <summary>
''' This has the same twelve fields, in the same order, as cRequestlistdeliveryPos.
''' </summary>
Public Class cRequestListHistDeliveryPos
    Property vehicleLicensePlate As String
    Property vehicleLicenseCountry As String
    Property trailerLicensePlate As String
    Property trailerLicensePlateCountry As String
    Property cardID As String
    Property loadingPlace As String
    Property SiloNo As String
    Property deliveryStatus As String
    Property deliveryPosStatus As String
    Property businessDirection As String
    Property deliveryNr As String
    Property deliveryPosNr As String
End Class
