''' <summary>
''' A text written on the plan at ubicacion (metres).
''' </summary>
Public Class palabras
    Public ubicacion As PointF
    Public text As String = ""
    Public size As Integer = 10
    Public estado As Boolean
End Class
