''' <summary>
''' This is the body of the deliveryChangeTrigger POST.
''' </summary>
Public Class cRequestdeliveryChangeTrigger
    Property deliveryNr As String
End Class
