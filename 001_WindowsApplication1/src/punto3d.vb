''' <summary>
''' A point in space, in metres.
''' </summary>
Public Class punto3d
    Public x As Double
    Public y As Double
    Public z As Double
End Class
