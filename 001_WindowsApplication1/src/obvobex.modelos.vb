Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polar tables of the three concert box sizes, by tipo: 1 = 90x50, 2 = 60x40, 3 = 40x30, each
    ''' for orientacion 1 (vertical, the short side faces the plan) and 2 (horizontal). The only
    ''' measured box polar in the tree is Reduccion_polar (third-octave rows 0 to 31, 16 Hz to 20
    ''' kHz), taken as the 90x50 standing vertical. The other sizes and the horizontal orientation
    ''' read it by acoustic similarity: a box k times wider has at f the pattern the reference has
    ''' at k·f. The band list is the one of the concert models, since the generators step through
    ''' reductor(1).frecuencia for every tipo.
    ''' </summary>
    Private Sub configuradordereduccionpolar_cajas_concert()
        Dim anchos(,) As Double = {{0, 0, 0}, {0, 50, 90}, {0, 40, 60}, {0, 30, 40}}
        Dim bandas() As Double = {0, 15, 25, 31, 40, 50, 63, 80, 100, 125, 160, 200, 250, 315, 400, 500, 630, 800, 1000, 1250, 1600, 6300, 8000, 10000, 12500, 16000}
        Dim tipo, orientacion, banda, a, fila As Integer

        configuradordereduccionpolar()

        For tipo = 1 To 3
            reductor(tipo).numero_de_frecuencias = 25
            For banda = 1 To 25
                reductor(tipo).frecuencia(banda) = bandas(banda)
            Next
            For orientacion = 1 To 2
                For banda = 1 To 25
                    ' Row 18 is 1 kHz and each row is a third of an octave.
                    fila = CInt(18 + 3 * Math.Log(bandas(banda) * anchos(tipo, orientacion) / anchos(1, 1) / 1000) / Math.Log(2))
                    If fila < 0 Then fila = 0
                    If fila > 31 Then fila = 31
                    For a = 0 To 72
                        reductor(tipo).reduccion(orientacion, banda, a) = Reduccion_polar(fila, a)
                    Next
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Level of the subwoofers by third-octave band, 1 = 20 Hz to 31 = 20 kHz, read by auto_ajuste.
    ''' No measured subwoofer response is in the tree: every subwoofer model (True-omni, Sub Obvobex
    ''' 1) has 0 dB on axis in every band, so the bands are flat and the crossover slope alone shapes
    ''' the subwoofers' band.
    ''' </summary>
    Private Sub configurador_reduccionfrecuencia_subbajos()
        Dim banda As Integer
        For banda = 1 To 31
            reduccion_frecuencia_bajos(banda) = 0
        Next
    End Sub

    ''' <summary>
    ''' Puts model modelo on subwoofer row i: name, level, outline and polar table (shared, as the
    ''' array speakers share obvobex_1's). Place, rotation, gain, delay, mute and polarity stay the
    ''' row's.
    ''' </summary>
    Public Sub asigna_sub(ByVal modelo As subbajo, ByVal i As Integer)
        Dim j As Integer
        With subbajo(i)
            .name = modelo.name
            .max_spl = modelo.max_spl
            .reductor = modelo.reductor
            .p1p2 = modelo.p1p2
            .p1p3 = modelo.p1p3
            .p1p4 = modelo.p1p4
            .p1p5 = modelo.p1p5
            .p1p6 = modelo.p1p6
            .p1pr = modelo.p1pr
            .xypr = modelo.xypr
            .anguloxyp1 = modelo.anguloxyp1
            .angulop1p2 = modelo.angulop1p2
            .angulop1p3 = modelo.angulop1p3
            .angulop1p4 = modelo.angulop1p4
            .angulop1p5 = modelo.angulop1p5
            .angulop1p6 = modelo.angulop1p6
            .angulop1pr = modelo.angulop1pr
            .lugarnumerox = modelo.lugarnumerox
            .lugarnumeroy = modelo.lugarnumeroy
            .imagen.numero_de_puntos = modelo.imagen.numero_de_puntos
            .imagen.numero_de_lineas = modelo.imagen.numero_de_lineas
            For j = 0 To 50
                .imagen.vertice(j) = modelo.imagen.vertice(j)
                .imagen.par_de_puntos(j).numero_1 = modelo.imagen.par_de_puntos(j).numero_1
                .imagen.par_de_puntos(j).numero_2 = modelo.imagen.par_de_puntos(j).numero_2
            Next
            .imagen.actualizar_puntos()
        End With
    End Sub

    ''' <summary>
    ''' Puts model modelo on concert box i: name, level, geometry and polar table (shared). Place,
    ''' rotation, gain, delay, mute, polarity, tipo and orientacion stay the box's.
    ''' </summary>
    Public Sub asigna_concert(ByVal modelo As caja_concert, ByVal i As Integer)
        With concert(i)
            .name = modelo.name
            .max_spl = modelo.max_spl
            .reductor = modelo.reductor
            .p1p2 = modelo.p1p2
            .p1p3 = modelo.p1p3
            .p1p4 = modelo.p1p4
            .p1p5 = modelo.p1p5
            .p1p6 = modelo.p1p6
            .p1pr = modelo.p1pr
            .angulop1p2 = modelo.angulop1p2
            .angulop1p3 = modelo.angulop1p3
            .angulop1p4 = modelo.angulop1p4
            .angulop1p5 = modelo.angulop1p5
            .angulop1p6 = modelo.angulop1p6
            .angulop1pr = modelo.angulop1pr
            .lugarnumerox = modelo.lugarnumerox
            .lugarnumeroy = modelo.lugarnumeroy
            .correccion_maxnivel = modelo.correccion_maxnivel
            .actualizarp()
        End With
    End Sub

    ''' <summary>
    ''' The measured figures of the DAS Aero 38 are not in the tree. Its siblings (das_aero12, 28a,
    ''' 48, 50) share the band list and the waveguide flag; the geometry, level and polar table are
    ''' taken from das_aero50, the sibling loaded just before it, until its own are at hand.
    ''' </summary>
    Public Sub zzz_configuracion_das_aero38()
        das_aero38.p1p4 = das_aero50.p1p4
        das_aero38.p1p5 = das_aero50.p1p5
        das_aero38.p1p6 = das_aero50.p1p6
        das_aero38.p1pr = das_aero50.p1pr
        das_aero38.angulop1p4 = das_aero50.angulop1p4
        das_aero38.angulop1p5 = das_aero50.angulop1p5
        das_aero38.angulop1p6 = das_aero50.angulop1p6
        das_aero38.max_spl = das_aero50.max_spl
        das_aero38.reductor = das_aero50.reductor
    End Sub

    ''' <summary>
    ''' A concert box with a measured polar instead of the drawn curves of concert_10 to 150. Its
    ''' own measurements are not in the tree; the measured box polar that is (Reduccion_polar, as
    ''' laid out on the concert bands in reductor(1) orientation 1) stands in for them.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_real_1()
        Dim banda, a As Integer
        concert_real_1.name = "concert_real_1"
        concert_real_1.max_spl = 134
        concert_real_1.reductor.numero_de_frecuencias = 25
        For banda = 1 To 25
            concert_real_1.reductor.frecuencia(banda) = reductor(1).frecuencia(banda)
            For a = 0 To 72
                concert_real_1.reductor.reduccion(1, banda, a) = reductor(1).reduccion(1, banda, a)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Geometric twin of auto_ajuste: instead of searching the splays for the loudest mean, each
    ''' active box is aimed at its own point of the audience line piso(1), at ear height, from the
    ''' far end (top box) to the near end (last box) in equal steps. The hang point stays; the
    ''' overall tilt and the splays keep the twin's ranges (-10 to 10 whole degrees, 0 to 7.5).
    ''' </summary>
    Sub auto_ajuste_geometrico()
        If Not piso(1).estado Then
            MsgBox("Error: La función de Auto-angulación requiere que haya ingresado una superficie. Para ello, vaya al control -Dibujar- y elija -Dibuja Superficie-")
            Exit Sub
        End If

        Dim lejos, cerca As punto
        Dim n, i, vuelta As Integer
        Dim t, xo, yo, relativa As Double

        For i = 1 To 16
            If speaker(i).estado Then n = i
        Next
        If n = 0 Then Exit Sub

        speaker(1).actualizarp()
        lejos = piso(1).punto_inicial
        cerca = piso(1).punto_final
        If (cerca.x - speaker(1).pr.x) ^ 2 + (cerca.y - speaker(1).pr.y) ^ 2 > (lejos.x - speaker(1).pr.x) ^ 2 + (lejos.y - speaker(1).pr.y) ^ 2 Then
            lejos = piso(1).punto_final
            cerca = piso(1).punto_inicial
        End If

        For i = 1 To 16
            If i > 1 Then
                speaker(i).x = speaker(i - 1).p4.x
                speaker(i).y = speaker(i - 1).p4.y
            End If
            If i <= n Then
                If n > 1 Then t = (i - 1) / (n - 1)
                xo = lejos.x + t * (cerca.x - lejos.x)
                yo = lejos.y + t * (cerca.y - lejos.y)
                ' The axis leaves pr at -rotacion degrees, and pr itself turns with the box, so
                ' the aim is taken twice.
                For vuelta = 1 To 2
                    speaker(i).actualizarp()
                    speaker(i).rotacion = -Math.Atan2(yo - speaker(i).pr.y, xo - speaker(i).pr.x) * 180 / Math.PI
                Next
                If i = 1 Then
                    speaker(1).rotacion = Math.Max(-10, Math.Min(10, Math.Round(speaker(1).rotacion)))
                    speaker(1).rotacionmostrable = 0
                Else
                    relativa = Math.Max(0, Math.Min(7.5, Math.Round(speaker(i).rotacion - speaker(i - 1).rotacion, 1)))
                    speaker(i).rotacionmostrable = relativa
                    speaker(i).rotacion = speaker(i - 1).rotacion + relativa
                End If
            Else
                speaker(i).rotacionmostrable = 0
                speaker(i).rotacion = speaker(i - 1).rotacion
            End If
            speaker(i).actualizarp()
        Next
        arrayelipsis.rotaciontotal = CInt(speaker(1).rotacion)

        controles_deshabilitados = True
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            rotaciones(i).Value = CDec(speaker(i).rotacionmostrable)
        Next
        controles_deshabilitados = False
        ' rotaciontotal_ValueChanged rebuilds the same chain from the controls when the tilt changes.
        rotaciontotal.Value = CDec(arrayelipsis.rotaciontotal)
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()
    End Sub

End Class
