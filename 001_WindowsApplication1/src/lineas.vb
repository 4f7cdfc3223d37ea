''' <summary>
''' Holds two three-element Point arrays; construction sets only p(2).X, to 7.
''' </summary>
Public Class lineas
    Public p(2) As Point
    Public punto(2) As Point
    Public hola As Integer = 6

    Public Sub New()
        For i As Integer = 1 To 2
        Next
        p(2).X = 7
    End Sub
End Class
