''' <summary>
''' Keeps a 2D shape's vertices in local coordinates and works out where they land once rotated and
''' moved. actualizar_puntos copies vertice into p, turns each point by rotacion degrees with rotar,
''' and then adds ubicacion. Callers therefore set vertice, numero_de_puntos and rotacion before
''' calling it.
''' </summary>
Public Class figura2d

    Public x As Double
    Public y As Double

    Public ubicacion As PointF
    Public vertice(50) As PointF
    Public p(50) As PointF
    Public punto(50) As Point
    ''' <summary>
    ''' Loops run from 1 to this count, so index 0 is skipped and the value must stay at or below
    ''' 50, the arrays' upper bound.
    ''' </summary>
    Public numero_de_puntos As Integer = 5
    Public par_de_puntos(50) As par_de_numeros
    Public origen As PointF
    ''' <summary>
    ''' Declared without a type, so it holds an Object that is converted to Double when passed to
    ''' rotar.
    ''' </summary>
    Public rotacion
    Public rotacion_propia, angulo As Double
    Public linea(50) As lineas
    Public numero_de_lineas As Integer = 5

    Public Sub New()
        origen.X = 0
        origen.Y = 0
        ubicacion = Nothing
        For i = 0 To 50
            vertice(i) = Nothing
            p(i) = Nothing
            linea(i) = New lineas
            par_de_puntos(i) = New par_de_numeros
            punto(i) = Nothing
        Next
    End Sub

    Public Sub actualizar_puntos()
        x = ubicacion.X
        y = ubicacion.Y


        For i = 1 To numero_de_puntos
            p(i).X = vertice(i).X
            p(i).Y = vertice(i).Y
        Next

        ' Every vertex is rotated around the origin.
        For i = 1 To numero_de_puntos
            p(i) = rotar(p(i), rotacion)
        Next

        ' Translation comes last so the shape turns about origen before it is placed at ubicacion.
        For i = 1 To numero_de_puntos
            p(i).X = p(i).X + ubicacion.X
            p(i).Y = p(i).Y + ubicacion.Y
        Next
    End Sub

    Public Function rotar(ByVal p As PointF, ByVal angulo_de_rotacion As Double)
        Dim angulo As Double
        Dim angulo_real As Double
        Dim r As PointF
        Dim magnitud As Double

        magnitud = distancia_2d(p, origen)

        ' A point at the origin has no defined angle, so it is returned unchanged.
        If p = origen Then
            Return p
        Else
            If p.X > 0 And p.Y = 0 Then
                angulo = radian(0)
            ElseIf p.X < 0 And p.Y = 0 Then
                angulo = radian(180)
            ElseIf p.Y > 0 And p.X = 0 Then
                angulo = radian(90)
            ElseIf p.Y < 0 And p.X = 0 Then
                angulo = radian(270)
            ElseIf p.X > 0 And p.Y > 0 Then
                angulo = Math.Atan(Math.Abs(p.Y / p.X))
            ElseIf p.X < 0 And p.Y > 0 Then
                angulo = radian(180) - Math.Atan(Math.Abs(p.Y / p.X))
            ElseIf p.X < 0 And p.Y < 0 Then
                angulo = radian(180) + Math.Atan(Math.Abs(p.Y / p.X))
            ElseIf p.X > 0 And p.Y < 0 Then
                angulo = radian(360) - Math.Atan(Math.Abs(p.Y / p.X))
            End If
            ' Subtracting lowers the polar angle: (1,0) turned by 90 gives 0 − π/2, so r ≈ (0,−1).
            angulo_real = angulo - radian(angulo_de_rotacion)
            r.X = magnitud * Math.Cos(angulo_real)
            r.Y = magnitud * Math.Sin(angulo_real)
            Return r
        End If
    End Function

    Public Function radian(ByVal angulo As Double)
        Dim r As Double
        r = angulo * Math.PI / 180
        Return r
    End Function

    Public Function distancia_2d(ByVal p1 As PointF, ByVal p2 As PointF)
        Return Math.Sqrt((p1.Y - p2.Y) ^ 2 + (p1.X - p2.X) ^ 2)
    End Function

End Class
