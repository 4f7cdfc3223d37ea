''' <summary>
''' A point of the plan in world metres.
''' </summary>
Public Class punto
    Public x As Double
    Public y As Double
End Class
