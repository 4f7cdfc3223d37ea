' Keeps the geometry of a microphone figure around the anchor point (x, y). Calling actualizarp
' recomputes every derived point and both circles' corner points from x, y and the circle
' diameters. It has to run after x, y or a diameter changes, and before any of those points are
' read.
Imports System.Drawing
Public Class microfono
    Public x As Double
    Public y As Double

    Public p1 As New punto
    Public p2 As New punto
    Public p3 As New punto
    Public p4 As New punto
    Public pr As New punto
    Public p5 As New punto
    Public p6 As New punto
    Public p7 As New punto
    Public diafragma As New punto

    Public p1p2 As Double = 0.3
    Public p2p3 As Double = 0.3
    Public p2p4 As Double = 0.75
    Public p4p5 As Double = 0.8
    Public p4p6 As Double = 0.1
    Public p4p7 As Double = 0.1

    Public largo_del_mic As Double = 0.3
    Public angulo1 As Double = 20
    Public angulo2 As Double = 70


    Public punto1_circulo1 As New punto
    Public punto2_circulo1 As New punto
    Public diametro_circulo1 As Double = 0.15

    Public punto1_circulo2 As New punto
    Public punto2_circulo2 As New punto
    Public diametro_circulo2 As Double = 0.15

    Public punto_numero As New punto


    Public estado As Boolean
    Public lugarnumerox As Integer = 1
    Public lugarnumeroy As Integer = -2

    Public color As Color


    ''' <summary>
    ''' Order matters: p2, p3 and p4 build on p1, p5 builds on p4, and p6 and p7 build on p5. With
    ''' x=0, y=0 and diameter 0.15: p1=(0.075,0), p4=(0.425,-0.73), p5=(0.425,-1.47),
    ''' p6=(0.125,-1.57).
    ''' </summary>
    Public Sub actualizarp()
        p1.x = x + diametro_circulo1 / 2
        p1.y = y

        p2.x = p1.x + 0.3
        p2.y = p1.y

        p3.x = p1.x + 0.15
        p3.y = p1.y

        p4.x = p1.x + 0.35
        p4.y = p2.y - 0.73

        ' Opposite corners of a diameter-sized square centred on (x, y).
        punto1_circulo1.x = x - diametro_circulo1 / 2
        punto1_circulo1.y = y + diametro_circulo1 / 2

        punto2_circulo1.x = x + diametro_circulo1 / 2
        punto2_circulo1.y = y - diametro_circulo1 / 2

        p5.x = p4.x
        p5.y = p4.y - 0.74

        p6.x = p5.x - 0.3
        p6.y = p5.y - 0.1

        p7.x = p5.x + 0.3
        p7.y = p5.y - 0.1

        ' The same kind of square, centred on p4.
        punto1_circulo2.x = p4.x - diametro_circulo2 / 2
        punto1_circulo2.y = p4.y + diametro_circulo2 / 2

        punto2_circulo2.x = p4.x + diametro_circulo2 / 2
        punto2_circulo2.y = p4.y - diametro_circulo2 / 2

        diafragma.x = x
        diafragma.y = y

        punto_numero.x = x + 0.8
        punto_numero.y = y - 1

    End Sub

    Public Sub New()

    End Sub
    ''' <summary>
    ''' Converts degrees to radians; for example, 180 gives π.
    ''' </summary>
    Public Function radian(ByVal angulo As Double)

        Return angulo * Math.PI / 180

    End Function
End Class
