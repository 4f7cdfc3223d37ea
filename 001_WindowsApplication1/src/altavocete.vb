''' <summary>
''' Computes the rotated corner points of a rectangle of size ancho by alto. parriba is the fixed
''' anchor and angulo is the rotation in degrees. Before calling actualizarp, callers set parriba
''' and angulo. It then derives p1 first, and builds p2, p3 and pabajo from it.
''' </summary>
Public Class altavocete
    Public x
    Public y
    Public p1 As PointF
    Public p2 As PointF
    Public p3 As PointF
    Public parriba As Point
    Public pabajo As Point
    Public anguloabajo As Double = 49.004172940709
    Public largoabajo As Double = Math.Sqrt((93 ^ 2) + (107 ^ 2))
    Public largoabajo_original As Double = Math.Sqrt((93 ^ 2) + (107 ^ 2))
    Public anguloarriba As Double = 1.8476102659945957
    Public largoarriba As Double = Math.Sqrt((93 ^ 2) + (3 ^ 2))
    Public largoarriba_original As Double = Math.Sqrt((93 ^ 2) + (3 ^ 2))
    Public angulo As Double
    Public estado As Boolean
    Public ancho As Double = 162
    Public alto As Double = 113
    Public ancho_original As Double = 162
    Public alto_original As Double = 113


    Sub actualizarp()

        ' Stepping back from parriba by largoarriba makes the shape rotate about parriba.
        p1.X = parriba.X - (largoarriba * Math.Cos(radian(anguloarriba + angulo)))
        p1.Y = parriba.Y - (largoarriba * Math.Sin(radian(anguloarriba + angulo)))

        p2.X = p1.X + (ancho * Math.Cos(radian(angulo)))
        p2.Y = p1.Y + (ancho * Math.Sin(radian(angulo)))

        ' p3 follows the perpendicular direction (angulo + 90°), so it uses -sin and +cos.
        p3.X = p1.X - (alto * Math.Sin(radian(angulo)))
        p3.Y = p1.Y + (alto * Math.Cos(radian(angulo)))

        pabajo.X = p1.X + (largoabajo * Math.Cos(radian(anguloabajo + angulo)))
        pabajo.Y = p1.Y + (largoabajo * Math.Sin(radian(anguloabajo + angulo)))

    End Sub

    ''' <summary>
    ''' Converts degrees to radians, for example 180 to π.
    ''' </summary>
    Private Function radian(ByVal x As Double)

        radian = (x * Math.PI) / 180

    End Function


End Class
