''' <summary>
''' Lacking an access modifier, the class is Friend, so only its own assembly can see it.
''' </summary>
Class CheckNumberResponseModel
    Public Property Signature As String
    Public Property ID As String
    Public Property IsBusiness As Boolean
    Public Property CanReceiveMessage As Boolean
    Public Property NumberExists As Boolean
    ''' <summary>
    ''' Until assigned, Status reads 0 and each Boolean flag reads False.
    ''' </summary>
    Public Property Status As Integer
End Class
