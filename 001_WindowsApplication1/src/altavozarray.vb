Public Class altavozarray

    Public x As Double
    Public y As Double
    Public peso As Integer = 5
    Public largo_vertical As Integer = 5

    Public p_lejos As New punto 'punto más para calcular la recta de máxima SPL del altavoz. Se obtiene a través del punto pr y el rotacion del array
    Public p1 As New punto 'punto representativo del altavoz. Siempre es el punto medio a lo ancho de la carcasa del altavoz. Y no siempre su punto medio a lo largo por que para el caso de una cajita central y un cono central estaría a la altura del cono. Su diferencia con el punto p6 es respecto a la altura a la que se ubica, que en el punto p6 siempre está justo en el centro del altavoz y en este punto a medio camino entre su tapa y el cono central
    Public p2 As New punto
    Public p3 As New punto
    Public p4 As New punto
    Public p5 As New punto
    Public p6 As New punto 'punto representativo del altavoz
    Public pr As New punto 'punto que indica la rotacion del altavoz. Para el caso de un altavoz de cara recta, este punto estará en el centro de la carcasa del cono. Para los demás altavoces solo hay necesidad de calcular la rotacion de los altavoces de cara recta (tweeters). Los demás se pueden obtener mediante el angulo respecto al array y la rotacion como se encuentra el punto pr
    Public rotacion As Double 'la rotacion con la que se apunta un altavoz de cara recta, mientras el sonido i proviene del punto pr
    Public rotacionmostrable As Double
    Public estado As Boolean
    Public polaridad As Double
    Public mute As Integer = 1

    'datos del fabricante
    Public gain As Double
    Public delay As Double
    Public p1p2 As Double = 1
    Public p1p3 As Double = 1
    Public p1p4 As Double = 0.3
    ''' <summary>
    ''' Polar form of the offset (-0.5, -0.25): the length is sqrt(0.25 + 0.0625) and the angle is
    ''' 180 + atan(0.5) in degrees.
    ''' </summary>
    Public p1p5 As Double = 0.5590169943749475
    ''' <summary>
    ''' Polar form of the offset (-0.5, -0.05): the length is sqrt(0.2525) and the angle is 180 +
    ''' atan(0.1) in degrees.
    ''' </summary>
    Public p1p6 As Double = 0.5024937810560445
    Public p1pr As Double = 0.15
    Public angulop1p2 As Double = 0
    Public angulop1p3 As Double = 304.90250000000003
    Public angulop1p4 As Double = 270
    Public angulop1p5 As Double = 206.56505117707798
    Public angulop1p6 As Double = 185.71059313749964
    Public angulop1pr As Double = 270

    'variables para calcular la spl 
    Public reductor As reductor_polar
    Public distancia As Double
    Public amplitud As Double
    Public angulo As Double
    Public angulodefase As Double
    Public reduccion_angulo As Double
    Public reduccion_crossover As Double
    Public alfa As Integer
    Public beta As Integer
    Public indicepolar As Integer
    Public max_spl As Double = 130
    Public gain_master As Double
    Public delay_master As Double
    Dim pp(6) As Point

    Public Sub New()

        ' With mute at 1 the amplitude is not zeroed. reductor must exist before calcula_spl is
        ' called.
        mute = 1
        reductor = New reductor_polar

    End Sub

    Sub actualizarp()

        p1.x = x
        p1.y = y

        p2.x = p1.x
        p2.y = p1.y

        p3.x = p1.x
        p3.y = p1.y

        ' Each offset turns by minus rotacion, so a larger rotacion turns the points the opposite
        ' way to the angulo fields.
        p4.x = p1.x + (p1p4 * Math.Cos(radian(angulop1p4 - rotacion)))
        p4.y = p1.y + (p1p4 * Math.Sin(radian(angulop1p4 - rotacion)))

        p5.x = p1.x + (p1p5 * Math.Cos(radian(angulop1p5 - rotacion)))
        p5.y = p1.y + (p1p5 * Math.Sin(radian(angulop1p5 - rotacion)))

        p6.x = p1.x + (p1p6 * Math.Cos(radian(angulop1p6 - rotacion)))
        p6.y = p1.y + (p1p6 * Math.Sin(radian(angulop1p6 - rotacion)))

        pr.x = p1.x + (p1pr * Math.Cos(radian(angulop1pr - rotacion)))
        pr.y = p1.y + (p1pr * Math.Sin(radian(angulop1pr - rotacion)))

        p_lejos.x = pr.x + (300 * Math.Cos(radian(360 - rotacion)))
        p_lejos.y = pr.y + (300 * Math.Sin(radian(360 - rotacion)))

    End Sub

    Function radian(ByVal angulo As Double)

        radian = (angulo * Math.PI) / 180

    End Function

    ''' <summary>
    ''' Results are left in amplitud, angulodefase, distancia and angulo. When estado is False only
    ''' amplitud is set, to 0.
    ''' </summary>
    Public Sub calcula_spl(ByVal punto_actual As punto, ByVal f1 As Single, ByVal fdecorterealinferior As Double, ByVal fdecorterealsuperior As Double, ByVal pendiente As Double)

        Dim p As New punto
        p.x = punto_actual.x
        p.y = punto_actual.y
        Dim reduccion1, inf, reduccion2, sup As Double
        Dim ind_bajo, ind_elegido, ind_alto As Integer
        Dim fref, fsup, fprom As Single
        Dim angulo_bajo, angulo_alto As Integer
        Dim reduccion_base, reduccion_alto As Double

        If estado Then

            Dim i As Integer
            ' This picks the band with frecuencia(i) < f1 <= frecuencia(i+1). If no band matches,
            ' the nearest band at the edge of the table is used.
            For i = 1 To reductor.numero_de_frecuencias - 1
                If f1 > reductor.frecuencia(i) And f1 <= reductor.frecuencia(i + 1) Then
                    sup = reductor.frecuencia(i + 1)
                    inf = reductor.frecuencia(i)
                    ind_elegido = i
                End If
            Next
            If ind_elegido = 0 Then
                If f1 <= reductor.frecuencia(1) Then
                    ind_elegido = 1
                Else
                    ind_elegido = reductor.numero_de_frecuencias - 1
                End If
                inf = reductor.frecuencia(ind_elegido)
                sup = reductor.frecuencia(ind_elegido + 1)
            End If
            ind_bajo = ind_elegido
            ind_alto = ind_elegido + 1

            'triangularizo la reduccion obtenida para estreñir el valor final y no obtener el valor de la frecuencia superior, ni de la inferior y ni siquiera uno medio, ya que estos valores no son los más óptimos, y proveen de una reducción priomordial solamente.

            fref = inf
            fsup = sup
            fprom = Math.Min(Math.Max(f1, inf), sup)

            Dim difx As Single
            Dim dify As Single

            difx = p.x - pr.x
            dify = p.y - pr.y

            ' Gives the direction from pr to p in radians, in the range [0, 2π). Coincident points
            ' give 0.
            If difx < 0 And dify > 0 Then
                angulo = Math.PI - Math.Atan(Math.Abs(dify / difx))
            ElseIf difx > 0 And dify > 0 Then
                angulo = Math.Atan(Math.Abs(dify / difx))
            ElseIf difx > 0 And dify < 0 Then
                angulo = (2 * Math.PI) - Math.Atan(Math.Abs(dify / difx))
            ElseIf difx < 0 And dify < 0 Then
                angulo = Math.PI + Math.Atan(Math.Abs(dify / difx))
            ElseIf difx = 0 And dify > 0 Then
                angulo = Math.PI / 2
            ElseIf difx = 0 And dify < 0 Then
                angulo = (3 * Math.PI) / 2
            ElseIf difx > 0 And dify = 0 Then
                angulo = 0
            ElseIf difx < 0 And dify = 0 Then
                angulo = Math.PI
            ElseIf difx = 0 And dify = 0 Then
                angulo = 0
            End If

            ' One wrap in each direction only, so the result stays in range only while rotacion is
            ' within ±360.
            angulo = (angulo * 180) / Math.PI + (rotacion) 'suma el angulo que se le proporcionó al altavoz de rotacion
            If angulo > 360 Then
                angulo = angulo - 360
            End If
            If angulo < 0 Then
                angulo = 360 + angulo
            End If

            ' Directivity is tabulated every 5 degrees. For example, 37.5 gives index 7, with
            ' bounds 35 and 40.
            indicepolar = Math.Truncate(angulo / 5)
            angulo_bajo = (indicepolar * 5)
            angulo_alto = angulo_bajo + 5

            reduccion_base = reductor.reduccion(1, ind_elegido, indicepolar) '11
            reduccion_alto = reductor.reduccion(1, ind_elegido + 1, indicepolar) '21
            reduccion1 = reductor.reduccion(1, ind_elegido, indicepolar + 1) '12
            reduccion2 = reductor.reduccion(1, ind_elegido + 1, indicepolar + 1) '22

            ' Bilinear interpolation between the two table frequencies and the two 5-degree
            ' columns. Each corner is weighted by its distance to the opposite corner.
            reduccion_angulo = ((fprom - fref) * reduccion_alto + (fsup - fprom) * reduccion_base) * (angulo_alto - angulo) + ((fprom - fref) * reduccion2 + (fsup - fprom) * reduccion1) * (angulo - angulo_bajo)
            reduccion_angulo = reduccion_angulo / ((fsup - fref) * (angulo_alto - angulo_bajo))
            'hasta aca calculo la reduccion por angulo y frecuencia para angulos laterales

            distancia = Math.Sqrt(((pr.x - p.x) ^ 2) + ((pr.y - p.y) ^ 2))

            If f1 < fdecorterealsuperior Then
                ' Slope of pendiente dB per octave below the upper cut. For example, a cut at 1000
                ' with f1 = 250 and pendiente = 12 gives -24 dB.
                reduccion_crossover = -(pendiente * Math.Log((fdecorterealsuperior) / f1)) / Math.Log(2)
            Else
                reduccion_crossover = 0
            End If

            If distancia = 0 Then
                amplitud = 100000 * mute
            Else
                ' Subtracting log10(distancia) gives 1/r falloff: doubling the distance halves the
                ' amplitude (-6 dB). mute is 0 or 1.
                amplitud = 10 ^ ((max_spl + gain + reduccion_angulo + reduccion_crossover + gain_master) / 20 - Math.Log10(distancia))
                amplitud = amplitud * mute
            End If

            ' The delay in ms is turned into metres at 340 m/s and added to the path, then divided
            ' by the wavelength 340/f1. For example, 1 m at 340 Hz gives 2π.
            angulodefase = ((distancia + 340 * (delay + delay_master) / 1000) * 2 * Math.PI) / (340 / f1)

            If f1 > 1000 And reductor.correccion_guia_de_onda = True Then
                ' For example, at 4000 Hz the phase is divided by 4.
                angulodefase = angulodefase / (f1 / 1000)
            End If

            ' polaridad is added in radians.
            angulodefase = angulodefase + (polaridad)

        Else

            amplitud = 0

        End If

    End Sub

End Class
