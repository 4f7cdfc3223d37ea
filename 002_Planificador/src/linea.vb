''' <summary>
''' One straight line of the plan, in world metres. Shared by both parts (001 builds this file too).
''' </summary>
Public Class linea
    Public x1, y1, x2, y2 As Double
    Public estado As Boolean
    Public largo As Double
    Public largo_mostrable As Double
    Public punto_medio As PointF
    Public lapiz As Pen

    Public Sub New()
        lapiz = New Pen(Color.Black, 1)
    End Sub

    ' Length (rounded to centimetres for display) and middle point from the two ends.
    Public Sub actualizarp()
        largo = Math.Sqrt(((x2 - x1) ^ 2) + ((y2 - y1) ^ 2))
        largo_mostrable = Math.Round(largo, 2)
        punto_medio.X = (x1 + x2) / 2
        punto_medio.Y = (y1 + y2) / 2
    End Sub

    Public Sub actualizar_valores()
        actualizarp()
    End Sub
End Class
