''' <summary>
''' Two vertex indices that make one edge of a figure.
''' </summary>
Public Class par_de_numeros
    Public numero_1 As Integer
    Public numero_2 As Integer
End Class
