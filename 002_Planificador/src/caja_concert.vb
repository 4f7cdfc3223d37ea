''' <summary>
''' Models a box placed at (x, y) and turned by rotacion. actualizarp turns these values into
''' drawing points: outline points p2 to p6 at short fixed distances, and rays p7 to p9 with
''' coverage points that spread across cobertura degrees. Callers set x, y, rotacion and cobertura,
''' then call actualizarp before they read any point. All angles are in degrees, and the two helper
''' functions convert them for Math.Cos and Math.Sin.
''' </summary>
Public Class caja_concert
    Public spl, cobertura, x, y As Double
    Public p1, p2, p3, p4, pr, p5, p6 As PointF
    Public p7, p8, p9 As Point
    Public rotacion As Double
    Public rotacionmostrable As Single
    Public estado As Boolean
    Public tipo As String
    Public orientacion As Integer
    Public max_spl, p1p2, p1p3, p1p4, p1p5, p1p6, _
    p1p7, p1p8, p1p9, p1pr, angulop1p2, angulop1p3, _
    angulop1p4, angulop1p5, angulop1p6, angulop1p7, _
    angulop1p8, angulop1p9, angulop1pr As Double
    Public gain_master, delay_master, polaridad As Double
    Public mute As Integer
    Public gain, delay, distancia, amplitud, angulodefase, angulo As Double
    Public reduccion_crossover, reduccion_frecuencia As Double
    Public lugarnumerox, lugarnumeroy As Integer
    Public correccion_maxnivel As Double
    Public indicepolar As Integer
    Public reduccion_angulo, angulo_off_axis As Double
    Public puntos_cobertura() As PointF

    Sub New()
        cobertura = 60
        tipo = "direccionalidad_constante"
        orientacion = 1
        max_spl = 130
        p1p2 = 0.25
        ' This gives sqrt(0.25 + 0.0625), about 0.559, and angulop1p3 below comes to about
        ' 153.43°.
        p1p3 = Math.Sqrt((0.5 ^ 2) + (0.25 ^ 2))
        p1p4 = Math.Sqrt((0.5 ^ 2) + (0.25 ^ 2))
        p1p5 = 0.25
        p1p6 = 0.25
        ' These three rays are 200 units long, much longer than the outline offsets of at most
        ' 0.559.
        p1p7 = 200
        p1p8 = 200
        p1p9 = 200
        p1pr = 0
        angulop1p2 = 0 + 90
        angulop1p3 = 90 + sexagesimal(Math.Atan(1 / 0.5))
        angulop1p4 = 270 - sexagesimal(Math.Atan(1 / 0.5))
        angulop1p5 = -90 + 360
        ' Negative angles get 360 added so that every stored angle falls between 0 and 360.
        angulop1p6 = -180 + 360
        angulop1p7 = 0
        angulop1p8 = 30
        angulop1p9 = -30 + 360
        angulop1pr = 0
        mute = 1
        lugarnumerox = 5
        lugarnumeroy = 5
        correccion_maxnivel = 10
        ' This makes five elements, indexes 0 to 4, but actualizarp writes only indexes 1 to 3.
        ReDim puntos_cobertura(4)
    End Sub

    Public Sub actualizarp()

        ' The rays sit at plus and minus half the coverage around 0°, so cobertura 60 gives 30°
        ' and 330°, the same as the constructor defaults.
        angulop1p8 = (cobertura / 2) - 0
        angulop1p9 = 360 - (cobertura / 2)

        p1.X = x
        p1.Y = y

        ' Each point is p1 plus distance times (cos, sin) of the fixed angle minus rotacion.
        p2.X = p1.X + (p1p2 * Math.Cos(radian(angulop1p2 - rotacion)))
        p2.Y = p1.Y + (p1p2 * Math.Sin(radian(angulop1p2 - rotacion)))

        p3.X = p1.X + (p1p3 * Math.Cos(radian(angulop1p3 - rotacion)))
        p3.Y = p1.Y + (p1p3 * Math.Sin(radian(angulop1p3 - rotacion)))

        p4.X = p1.X + (p1p4 * Math.Cos(radian(angulop1p4 - rotacion)))
        p4.Y = p1.Y + (p1p4 * Math.Sin(radian(angulop1p4 - rotacion)))

        p5.X = p1.X + (p1p5 * Math.Cos(radian(angulop1p5 - rotacion)))
        p5.Y = p1.Y + (p1p5 * Math.Sin(radian(angulop1p5 - rotacion)))

        p6.X = p1.X + (p1p6 * Math.Cos(radian(angulop1p6 - rotacion)))
        p6.Y = p1.Y + (p1p6 * Math.Sin(radian(angulop1p6 - rotacion)))

        ' pr is the same as p1, since p1pr is 0.
        pr.X = x
        pr.Y = y

        ' p7 to p9 are integer Points, so each Double result is rounded when it is assigned.
        p7.X = p1.X + ((p1p7) * Math.Cos(radian(angulop1p7 - rotacion)))
        p7.Y = p1.Y + ((p1p7) * Math.Sin(radian(angulop1p7 - rotacion)))

        p8.X = p1.X + ((p1p8) * Math.Cos(radian(angulop1p8 - rotacion)))
        p8.Y = p1.Y + ((p1p8) * Math.Sin(radian(angulop1p8 - rotacion)))

        p9.X = p1.X + ((p1p9) * Math.Cos(radian(angulop1p9 - rotacion)))
        p9.Y = p1.Y + ((p1p9) * Math.Sin(radian(angulop1p9 - rotacion)))

        ' Indexes 1 to 3 form a triangle: the origin and the two coverage ray ends, kept in single
        ' precision.
        puntos_cobertura(1).X = x
        puntos_cobertura(1).Y = y

        puntos_cobertura(2).X = p1.X + ((p1p8) * Math.Cos(radian(angulop1p8 - rotacion)))
        puntos_cobertura(2).Y = p1.Y + ((p1p8) * Math.Sin(radian(angulop1p8 - rotacion)))

        puntos_cobertura(3).X = p1.X + ((p1p9) * Math.Cos(radian(angulop1p9 - rotacion)))
        puntos_cobertura(3).Y = p1.Y + ((p1p9) * Math.Sin(radian(angulop1p9 - rotacion)))

    End Sub

    ''' <summary>
    ''' Converts radians to degrees, so π/2 gives 90. It has no declared return type.
    ''' </summary>
    Public Function sexagesimal(ByVal angulo_en_rad As Double)
        sexagesimal = angulo_en_rad * 180 / Math.PI
    End Function

    ''' <summary>
    ''' Converts degrees to radians, so 180 gives π.
    ''' </summary>
    Public Function radian(ByVal angulo As Double)
        radian = angulo * Math.PI / 180
    End Function
End Class
