''' <summary>
''' Models one loudspeaker box placed at x, y and turned by rotacion, and predicts its sound at a
''' listening point. actualizarp places the box's reference points from fixed polar offsets and must
''' run before calcula_spl, which reads pr. calcula_spl interpolates the directivity loss from the
''' reductor tables over frequency and 5-degree steps of angle, then adds the crossover slope, gains
''' and inverse-distance falloff. It leaves its results in the public fields amplitud, angulodefase,
''' distancia and reduccion_angulo.
''' </summary>
Public Class caja_concert
    Public x, y As Double
    Public name As String
    Public p1 As New punto
    Public p2 As New punto
    Public p3 As New punto
    Public p4 As New punto
    Public pr As New punto
    Public p5 As New punto
    Public p6 As New punto

    Public rotacion As Double
    Public rotacionmostrable As Single
    Public estado As Boolean
    Public tipo As Integer = 1
    Public orientacion As Integer = 1
    Public p1p2 As Double = 0.5
    ''' <summary>
    ''' Unrotated, p2 = (0.5, 0), p4 = (0, -0.5) and p3 = (0.5, -0.5), so p1 to p4 are the corners
    ''' of a 0.5-sided square, and 0.7071 is its diagonal.
    ''' </summary>
    Public p1p3 As Double = 0.7071067811865476
    Public p1p4 As Double = 0.5
    Public p1p5 As Double = 0.5
    ''' <summary>
    ''' Field initializers run in order, so p1p3 is already set here; half the diagonal at 315
    ''' degrees puts p6 at the square's centre (0.25, -0.25).
    ''' </summary>
    Public p1p6 As Double = p1p3 / 2
    ''' <summary>
    ''' At 333.43 degrees and sqrt(0.3125), pr lands at (0.5, -0.25), the midpoint of side p2–p3;
    ''' all angles and distances are measured from this point.
    ''' </summary>
    Public p1pr As Double = 0.5590169943749475
    Public max_spl As Double = 130
    Public angulop1p2 As Double = 0
    Public angulop1p3 As Double = 315
    Public angulop1p4 As Double = 270
    Public angulop1p5 As Double = 0
    Public angulop1p6 As Double = 315
    Public angulop1pr As Double = 333.434948822922
    Public gain_master, delay_master, polaridad As Double
    Public mute As Integer = 1
    Public gain, delay, distancia, amplitud, angulodefase, angulo, reduccion_crossover, reduccion_frecuencia As Double
    Public lugarnumerox As Integer = 5
    Public lugarnumeroy As Integer = 5
    Public correccion_maxnivel As Double = 10
    Public indicepolar As Integer
    Public reduccion_angulo As Double
    Public reductor As reductor_polar
    Sub actualizarp()
        p1.x = x
        p1.y = y
        ' Subtracting rotacion from each offset angle turns every point about p1; p2 and p5 use
        ' 360, which has the same cosine and sine as their 0-degree angles.
        p2.x = p1.x + p1p2 * Math.Cos(radian(360 - Me.rotacion))
        p2.y = p1.y + p1p2 * Math.Sin(radian(360 - Me.rotacion))
        p3.x = p1.x + p1p3 * Math.Cos(radian(angulop1p3 - Me.rotacion))
        p3.y = p1.y + p1p3 * Math.Sin(radian(angulop1p3 - Me.rotacion))
        p4.x = p1.x + p1p4 * Math.Cos(radian(angulop1p4 - Me.rotacion))
        p4.y = p1.y + p1p4 * Math.Sin(radian(angulop1p4 - Me.rotacion))
        pr.x = p1.x + p1pr * Math.Cos(radian(angulop1pr - Me.rotacion))
        pr.y = p1.y + p1pr * Math.Sin(radian(angulop1pr - Me.rotacion))
        p5.x = p1.x + p1p5 * Math.Cos(radian(360 - Me.rotacion))
        p5.y = p1.y + p1p5 * Math.Sin(radian(360 - Me.rotacion))
        p6.x = p1.x + p1p6 * Math.Cos(radian(angulop1p6 - Me.rotacion))
        p6.y = p1.y + p1p6 * Math.Sin(radian(angulop1p6 - Me.rotacion))
    End Sub
    Sub New()
        mute = 1
        reductor = New reductor_polar
    End Sub
    Public Function radian(ByVal angulo As Double)
        Return (angulo * Math.PI / 180)
    End Function
    Sub calcula_spl(ByVal punto_actual As punto, ByVal f1 As Single, ByVal fdecorterealinferior As Double, ByVal fdecorterealsuperior As Double, ByVal pendiente As Double)

        Dim actuall As New punto
        actuall.x = punto_actual.x
        actuall.y = punto_actual.y
        Dim reduccion1, reduccion2, reduccion3, reduccion4 As Double
        Dim frecuencia1, frecuencia2 As Double
        Dim frec, frecp As Single
        Dim angulo1, angulo2, numero, numero1, numero2 As Integer
        ' When estado is False, only amplitud is set, to 0, and the other result fields keep their
        ' previous values.
        If Me.estado = True Then
            Dim frecn As Integer = 1
            ' There is no early exit, so the last matching bracket wins. If none matches, the
            ' nearest band at the edge of the table is used.
            For frecn = 1 To reductor.numero_de_frecuencias - 1
                If f1 > reductor.frecuencia(frecn) And f1 <= reductor.frecuencia(frecn + 1) Then

                    frecuencia2 = reductor.frecuencia(frecn + 1)
                    frecuencia1 = reductor.frecuencia(frecn)
                    numero = frecn
                End If
            Next
            ' numero stays 0 only if no bracket matched, i.e. f1 lies below the second table
            ' frequency or above the last one.
            If numero = 0 Then
                If f1 <= reductor.frecuencia(1) Then
                    numero = 1
                Else
                    numero = reductor.numero_de_frecuencias - 1
                End If
                frecuencia1 = reductor.frecuencia(numero)
                frecuencia2 = reductor.frecuencia(numero + 1)
            End If
            numero1 = numero
            numero2 = numero + 1
            frec = CSng(frecuencia1)
            frecp = CSng(frecuencia2)

            ' Clamping to the bracket makes out-of-range frequencies take the edge values instead
            ' of extrapolating.
            Dim rezagof As Single = Math.Min(Math.Max(f1, frec), frecp)
            Dim rezagox, rezagoy As Single
            rezagox = CSng(actuall.x - pr.x)
            rezagoy = CSng(actuall.y - pr.y)
            If rezagox < 0 And rezagoy > 0 Then
                'Si estamos en el 2 cuadrante
                Me.angulo = Math.PI - Math.Atan(Math.Abs(rezagoy / rezagox))
            ElseIf rezagox > 0 And rezagoy > 0 Then
                'Si estamos en el 1 cuadrante
                Me.angulo = Math.Atan(Math.Abs(rezagoy / rezagox))
            ElseIf rezagox > 0 And rezagoy < 0 Then
                'Si estamos en el 4 cuadrante
                Me.angulo = 2 * Math.PI - Math.Atan(Math.Abs(rezagoy / rezagox))
            ElseIf rezagox < 0 And rezagoy < 0 Then
                'Estamos en el 3 cuadrante
                Me.angulo = Math.PI + Math.Atan(Math.Abs(rezagoy / rezagox))
            ElseIf rezagox = 0 And rezagoy > 0 Then
                'Estamos en el 90 grados
                Me.angulo = Math.PI / 2
            ElseIf rezagox = 0 And rezagoy < 0 Then
                'Estamos en el 270 grados
                Me.angulo = 3 * Math.PI / 2
            ElseIf rezagox > 0 And rezagoy = 0 Then
                'Estamos en 0 grados
                Me.angulo = 0
            ElseIf rezagox < 0 And rezagoy = 0 Then
                'Estamos en 180 grados
                Me.angulo = Math.PI
            ElseIf rezagox = 0 And rezagoy = 0 Then
                'Estamos en el centro del altavoz, asumo 0 grados
                Me.angulo = 0
            End If

            'Ahora debemos buscar el angulo , los angulos iran de 0 a 360, modificamos
            'angulo a grados y le sumamos la rotacion del altavoz
            angulo = angulo * 180 / Math.PI + rotacion

            If angulo > 360 Then
                'Si el angulo resultante es mayor que 360 grados, lo disminuimos en 360 grados para que entre en
                'los limites de nuestras tablas
                angulo = angulo - 360
            End If
            If angulo < 0 Then
                'Si el angulo resultante es menor que 0, le restamos el angulo a 360
                angulo = 360 + angulo

            End If

            'Ahora buscaremos el angulo del primer listel
            indicepolar = Math.Truncate(angulo / 5)
            ' Example: angulo 47.3 gives indicepolar 9, angulo1 45 and angulo2 50.
            angulo1 = indicepolar * 5
            angulo2 = angulo1 + 5

            ' The four corners of the interpolation cell: the lower and upper frequency bands at
            ' the lower and upper angle steps.
            reduccion1 = Me.reductor.reduccion(1, numero, indicepolar)
            reduccion2 = Me.reductor.reduccion(1, numero + 1, indicepolar)
            reduccion3 = Me.reductor.reduccion(1, numero, indicepolar + 1)
            reduccion4 = Me.reductor.reduccion(1, numero + 1, indicepolar + 1)

            ' Example: frec 1000, frecp 2000 and f1 1500 weight both bands by 500; at 47.3 degrees
            ' the angulo1 row then gets 2.7 and the angulo2 row 2.3, and the total is divided by
            ' 1000 × 5.
            reduccion_angulo = (rezagof - frec) * reduccion2 + (frecp - rezagof) * reduccion1
            reduccion_angulo = reduccion_angulo * (angulo2 - angulo) + ((rezagof - frec) * reduccion4 + (frecp - rezagof) * reduccion3) * (angulo - angulo1)

            ' Bilinear interpolation over frequency and angle.
            reduccion_angulo = (reduccion_angulo) / ((frecp - frec) * (angulo2 - angulo1))

            distancia = Math.Sqrt((pr.x - actuall.x) ^ 2 + (pr.y - actuall.y) ^ 2)

            If f1 < fdecorterealsuperior Then
                ' Loss is pendiente per octave below the cutoff: cutoff 100, f1 50 and pendiente
                ' 24 give -24.
                reduccion_crossover = -pendiente * Math.Log(fdecorterealsuperior / f1) / Math.Log(2)
            Else
                reduccion_crossover = 0
            End If

            ' Avoids log10(0). This fixed value is also multiplied by mute.
            If distancia = 0 Then
                amplitud = 100000 * mute
            Else
                ' dB are turned into linear pressure and divided by distancia. Example: 130 dB in
                ' total at distance 2 gives 10^(6.5 − 0.301) ≈ 1.58 million.
                amplitud = 10 ^ ((Me.max_spl + gain + reduccion_angulo + reduccion_crossover + gain_master) / 20 - Math.Log10(distancia))
                amplitud = amplitud * mute
            End If
            ' delay in ms is turned into extra metres at 340 m/s and divided by the wavelength 340
            ' / f1. Example: f1 340 and distance 1.5 with no delay give a phase of polaridad + 3π.
            angulodefase = polaridad + (distancia + 340 * (delay + delay_master) / 1000) * 2 * Math.PI / (340 / f1)


        Else
            amplitud = 0
        End If

    End Sub
  
End Class
