''' <summary>
''' Rays traced from one source: each ray is a chain of points, the source first, then each hit on
''' a wall of the reflections chamber.
''' </summary>
Public Class trazado_de_rayos
    Public numero_de_rayos As Integer
    Public puntos(,) As PointF
    Public numero_de_puntos() As Integer
End Class
