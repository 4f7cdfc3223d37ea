''' <summary>
''' A subwoofer on the plan; calcula_spl leaves in amplitud and angulodefase its level and phase at
''' one listener point and one frequency.
''' </summary>
Public Class subbajo
    Public x, y As Double

    'punto en el plano del subbajo
    Public p1, p2, p3, p4, pr, p5, p6 As punto
    Public name As String
    Public imagen As figura2d 'es la traslacion de la figura a (p1.x, p1.y)
    Public lapiz, lapiz_verde As Pen
    Public rotacion As Double
    Public rotacionmostrable As Single
    Public estado As Boolean  'estado con objeto seleccionado o no
    Public p1p2 As Double
    Public p1p3 As Double
    Public p1p4 As Double
    Public p1p5 As Double
    Public p1p6 As Double
    Public p1pr As Double
    Public xypr As Double
    Public anguloxyp1 As Double
    Public angulop1p2 As Double
    Public angulop1p3 As Double
    Public angulop1p4 As Double
    Public angulop1p5 As Double
    Public angulop1p6 As Double
    Public angulop1pr As Double
    Public gain_master, delay_master As Double
    Public angulo As Double
    Public indicepolar As Integer
    Public reduccion_angulo As Double
    Public reductor As reductor_polar
    Public polaridad As Double
    Public mute As Integer
    Public gain, delay As Double
    Public distancia, amplitud, angulodefase As Object
    Public reduccion_crossover, reduccion_frecuencia As Double
    Public lugarnumerox, lugarnumeroy As Integer

    'max_spl
    Public max_spl As Double

    'trazado de rayos
    Public rayos As trazado_de_rayos 'trazado de rayos parte real
    Public rayos_2do_orden As trazado_de_rayos
    Sub actualizarp()
        imagen.actualizar_puntos()
    End Sub
    'Al subwoofer se le pide tener en total 6 puntos, que son:
    '1 - origen  p1
    '2 - del centro del subwoofer se tiene p2
    '3 - del p2 un punto angular de donde se saca la línea que mide p2p3
    '4 - punto sobre el centro del subwoofer que mide la distnacia p1p4 pralelo con el suelo
    '5 - punto sobre el subwoofer tal que es la altura desde el centro del pedestal p1p5 paralela al suelo
    '6 - punto que en si define el rotador p2p6 que mide la altura del centro del wooffer
    'Respecto al suwoofer se tiene la figura 2d que se compone de 4 lineas (puntos)
    'la rotacion se tendra la definida respecto a p2, en donde uno se desplaza a p1
    '-----------------------grados de libertad--------------------
    '     x, y, altura, angulos p1p2, p1p3, p1p4, p1p5, p1p6
    '---------------------------------------------------------
    Sub calcula_spl(ByVal punto_actual As punto, ByVal f1 As Single, ByVal fdecorterealinferior As Double, ByVal fdecorterealsuperior As Double, ByVal pendiente As Double)

        Dim yp1, yp2 As Double
        Dim angulointeger, angulosuperior As Integer
        Dim angulo1, angulo2 As Double


        Dim puntovirtual As New punto
        puntovirtual.x = punto_actual.x
        puntovirtual.y = punto_actual.y
        Dim i As Integer
        'buscando la zona de la matriz
        Dim frecuenciamenor, frecuenciamayor As Double
        Dim indicainferior, indicemenor, indicesuperior, numeroentero As Integer
        numeroentero = 1
        ' Bands are open below and closed above, so f1 = 25 falls in the 19–25 band. If no band
        ' matches, the nearest band at the edge of the table is used.
        For i = numeroentero To reductor.numero_de_frecuencias - 1
            If f1 > reductor.frecuencia(i) And f1 <= reductor.frecuencia(i + 1) Then
                frecuenciamayor = reductor.frecuencia(i + 1)
                frecuenciamenor = reductor.frecuencia(i)
                indicainferior = i
            End If
        Next
        If indicainferior = 0 Then
            If f1 <= reductor.frecuencia(1) Then
                indicainferior = 1
            Else
                indicainferior = reductor.numero_de_frecuencias - 1
            End If
            frecuenciamenor = reductor.frecuencia(indicainferior)
            frecuenciamayor = reductor.frecuencia(indicainferior + 1)
        End If
        indicemenor = indicainferior
        indicesuperior = indicainferior + 1
        'fin de búsqueda

        Dim x1, x2, x3 As Single
        x1 = frecuenciamenor
        x2 = frecuenciamayor
        x3 = Math.Min(Math.Max(f1, x1), x2)
        Dim x4, y4 As Single
        x4 = puntovirtual.x - imagen.p(1).X
        y4 = puntovirtual.y - imagen.p(1).Y
        ' Gives the direction from p(1) to the listener in [0, 2π), counted from +x;
        ' 4.71238898038469 is 3π/2. A listener exactly on p(1) gets 0.
        If x4 < 0 And y4 > 0 Then
            angulo = Math.PI - Math.Atan(Math.Abs(y4 / x4))
        ElseIf x4 > 0 And y4 > 0 Then
            angulo = Math.Atan(Math.Abs(y4 / x4))
        ElseIf x4 > 0 And y4 < 0 Then
            angulo = 2 * Math.PI - Math.Atan(Math.Abs(y4 / x4))
        ElseIf x4 < 0 And y4 < 0 Then
            angulo = Math.PI + Math.Atan(Math.Abs(y4 / x4))
        ElseIf x4 = 0 And y4 > 0 Then
            angulo = Math.PI / 2
        ElseIf x4 = 0 And y4 < 0 Then
            angulo = 4.71238898038469
        ElseIf x4 > 0 And y4 = 0 Then
            angulo = 0
        ElseIf x4 < 0 And y4 = 0 Then
            angulo = Math.PI
        ElseIf x4 = 0 And y4 = 0 Then
            angulo = 0
        End If
        imagen.angulo = angulo
        imagen.angulo = imagen.angulo * 180 / Math.PI + imagen.rotacion
        ' A single wrap keeps the value in [0, 360] only while imagen.rotacion stays within ±360.
        ' Exactly 360 is kept, which gives indicepolar 72 and reads column 73 below.
        If imagen.angulo > 360 Then
            imagen.angulo = imagen.angulo - 360
        End If
        If imagen.angulo < 0 Then
            imagen.angulo = 360 + imagen.angulo
        End If


        ' The polar table has one column per 5°. For example, 47.3° gives indicepolar 9, between
        ' 45° and 50°.
        indicepolar = Math.Truncate(imagen.angulo / 5)
        angulointeger = indicepolar * 5
        angulosuperior = angulointeger + 5
        'hallando la reducción del angulo
        angulo1 = reductor.reduccion(1, indicainferior, indicepolar)
        angulo2 = reductor.reduccion(1, indicainferior + 1, indicepolar)
        yp1 = reductor.reduccion(1, indicainferior, indicepolar + 1)
        yp2 = reductor.reduccion(1, indicainferior + 1, indicepolar + 1)

        ' Bilinear interpolation over frequency and angle. For example, f1 = 45 in the 40–50 band
        ' weights both frequency rows 0.5, and 47.3° weights the 45° column 0.54 and the 50°
        ' column 0.46.
        reduccion_angulo = ((x3 - x1) * angulo2 + (x2 - x3) * angulo1) * (angulosuperior - imagen.angulo) _
                            + ((x3 - x1) * yp2 + (x2 - x3) * yp1) * (imagen.angulo - angulointeger)
        reduccion_angulo /= (x2 - x1) * (angulosuperior - angulointeger)

        ' Distance is measured from imagen.ubicacion, while the angle above uses imagen.p(1).
        distancia = Math.Sqrt((imagen.ubicacion.X - puntovirtual.x) ^ 2 + (imagen.ubicacion.Y - puntovirtual.y) ^ 2)

        If f1 > fdecorterealinferior Then
            ' Level falls by pendiente dB per octave above the lower cutoff. For example,
            ' pendiente 24 at twice the cutoff gives -24 dB.
            reduccion_crossover = -(pendiente * Math.Log(f1 / fdecorterealinferior) / Math.Log(2))
        Else
            reduccion_crossover = 0
        End If

        ' The log term below has no finite value at zero distance, so a fixed amplitude is used
        ' there instead.
        If distancia = 0 Then
            amplitud = 100000 * mute
        Else
            ' dB at 1 m minus 20·log10(distance), turned into linear amplitude. For example, 130
            ' dB at 10 m gives 10^5.5 ≈ 316228, which is 110 dB. mute multiplies the result, so 0
            ' silences the source.
            amplitud = 10 ^ ((max_spl + gain + reduccion_frecuencia + reduccion_angulo + reduccion_crossover + gain_master) / 20 - Math.Log10(distancia))
            amplitud *= mute
        End If

        If amplitud < 0 Then
            MsgBox("cero")
        End If

        ' Path length plus delay in ms turned into metres at 340 m/s, divided by the wavelength.
        ' For example, 0.6 m plus 10 ms (3.4 m) at 85 Hz (4 m wavelength) gives polaridad + 2π.
        angulodefase = polaridad + (distancia + 340 * (delay + delay_master) / 1000) * 2 * Math.PI / (340 / f1)
    End Sub

    Function radian(ByVal angulo As Double)
        radian = angulo * Math.PI / 180
    End Function


    'Puntos del sistema en coordenadas locales
    Sub New()
        p1 = New punto()
        p2 = New punto()
        p3 = New punto()
        p4 = New punto()
        pr = New punto() 'Punto que define la reflexion
        p5 = New punto()
        p6 = New punto()
        lapiz = New Pen(System.Drawing.Color.Red, 1)
        lapiz_verde = New Pen(System.Drawing.Color.Green, 1)

        p1p2 = 0.779
        p1p3 = 0.9593961643
        p1p4 = 0.56
        p1p5 = 0.7
        p1p6 = 0.8964373932
        p1pr = 0.8277928485
        xypr = 0.8277928485

        anguloxyp1 = 160.229778
        angulop1p2 = 0
        angulop1p3 = 324.28876228
        angulop1p4 = 270
        angulop1p5 = 0
        angulop1p6 = 321.3401918
        angulop1pr = 340.2297781
        mute = 1
        lugarnumerox = 4
        lugarnumeroy = 4



        'MAX_SPL
        max_spl = 130
        imagen = New figura2d

        mute = 1
        'TRAZADO DE RAYOS Y REDUCTOR POLAR
        reductor = New reductor_polar
        rayos = New trazado_de_rayos
        rayos_2do_orden = New trazado_de_rayos

        ' The band search needs these entries to rise strictly from index 1 to
        ' numero_de_frecuencias; index 0 is never read.
        reductor.numero_de_frecuencias = 25
        reductor.frecuencia(1) = 19
        reductor.frecuencia(2) = 25
        reductor.frecuencia(3) = 31
        reductor.frecuencia(4) = 40
        reductor.frecuencia(5) = 50
        reductor.frecuencia(6) = 63
        reductor.frecuencia(7) = 80
        reductor.frecuencia(8) = 100
        reductor.frecuencia(9) = 125
        reductor.frecuencia(10) = 160
        reductor.frecuencia(11) = 200
        reductor.frecuencia(12) = 250
        reductor.frecuencia(13) = 315
        reductor.frecuencia(14) = 400
        reductor.frecuencia(15) = 500
        reductor.frecuencia(16) = 630
        reductor.frecuencia(17) = 800
        reductor.frecuencia(18) = 1000
        reductor.frecuencia(19) = 1250
        reductor.frecuencia(20) = 1600
        reductor.frecuencia(21) = 6300
        reductor.frecuencia(22) = 8000
        reductor.frecuencia(23) = 10000
        reductor.frecuencia(24) = 12500
        reductor.frecuencia(25) = 20000

    End Sub
End Class
''' <summary>
''' An audience line from p1 to p2, sampled into listener points at ear height.
''' </summary>
Public Class superficie

    Public alto_del_publico As Double
    Public p1 As punto 'extremo superior izqierdo
    Public p2 As punto 'extremo inferior derecho
    Public estado As Boolean 'superficie.estado = true, la superficie esta seleccionada
    Public distancia, angulo As Double
    Public numero_de_pasos As Integer
    Public m As Double
    Public c As Double
    Public angulo_maximo As Double
    Public ancho_de_division As Double
    Public numero_maximo_de_puntos As Integer
    Public punto() As punto
    Public punto_final As punto
    Public punto_inicial As punto
    Public largox As Double

    Sub actualizar_valores()
        ' Requires p1.x ≠ p2.x.
        m = (p1.y - p2.y) / (p1.x - p2.x)
        c = p2.y - m * p2.x
        largox = Math.Abs(p2.x - p1.x)
        ' For example, largox 23 with step 5 gives points 0–4 at offsets 0–20; the far end is kept
        ' only in punto_final. Points run from p1.x in +x, and the array holds at most 1001
        ' points.
        numero_de_pasos = Math.Truncate(largox / ancho_de_division)
        For i = 0 To numero_de_pasos
            punto(i).x = p1.x + i * ancho_de_division
            punto(i).y = m * (p1.x + i * ancho_de_division) + c + alto_del_publico
        Next
        punto_final.x = p2.x
        punto_final.y = p2.y + alto_del_publico
        punto_inicial.x = p1.x
        punto_inicial.y = p1.y + alto_del_publico

    End Sub

    Sub New()
        alto_del_publico = 1.6
        p1 = New punto
        p2 = New punto
        ancho_de_division = 5
        numero_maximo_de_puntos = 1000
        ReDim punto(numero_maximo_de_puntos)
        For i = 0 To 1000
            punto(i) = New punto
        Next
        punto_final = New punto
        punto_inicial = New punto
    End Sub
End Class
