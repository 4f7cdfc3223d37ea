''' <summary>
''' A circle of the plan: centre (ubicacion) and radius in metres; p1 and p2 are the corners of its
''' bounding square, punto_1, punto_2 and ubicacion_punto the same in pixels.
''' </summary>
Public Class circulo
    Public ubicacion, p1, p2 As PointF
    Public punto_1, punto_2, ubicacion_punto As Point
    Public radio As Double
    Public lapiz As Pen
    Public estado As Boolean

    ' Green, like the measuring line: seleccionar_colores_dibujo never recolours circle pens, so
    ' the colour must show on the black plan and on the inverted white one.
    Public Sub New()
        lapiz = New Pen(Color.Green, 1)
    End Sub

    ' p1 is the top-left corner (smaller x, larger y), p2 the bottom-right one.
    Public Sub actualizar_puntos()
        p1.X = ubicacion.X - radio
        p1.Y = ubicacion.Y + radio
        p2.X = ubicacion.X + radio
        p2.Y = ubicacion.Y - radio
    End Sub
End Class
