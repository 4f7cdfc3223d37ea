''' <summary>
''' A person standing on the plan at x, y (metres): corazon is the point used to select it, the
''' other points outline the figure (head, body, arms and legs) that dibuja_humanos draws.
''' </summary>
Public Class humano
    Public x As Double
    Public y As Double
    Public estado As Boolean
    Public corazon As New punto
    Public cabeza1 As New punto
    Public cabeza2 As New punto
    Public cuello As New punto
    Public cadera As New punto
    Public mano1 As New punto
    Public mano2 As New punto
    Public pie1 As New punto
    Public pie2 As New punto
    Public altura As Double = 1.7

    Public Sub configura_puntos()
        corazon.x = x
        corazon.y = y + altura * 0.7
        cabeza1.x = x - 0.12
        cabeza1.y = y + altura
        cabeza2.x = x + 0.12
        cabeza2.y = y + altura - 0.24
        cuello.x = x
        cuello.y = cabeza2.y
        cadera.x = x
        cadera.y = y + altura * 0.5
        mano1.x = x - 0.35
        mano1.y = y + altura * 0.45
        mano2.x = x + 0.35
        mano2.y = y + altura * 0.45
        pie1.x = x - 0.2
        pie1.y = y
        pie2.x = x + 0.2
        pie2.y = y
    End Sub
End Class
