''' <summary>
''' This is the body of the deliveryPosChangeTrigger POST.
''' </summary>
Public Class cRequestdeliveryPosChangeTrigger
    Property deliveryNr As String
    Property deliveryPosNr As String
    Property changeType As String
End Class
