Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ' Walls of the reflections chamber by number: 1 izquierdo, 2 derecho, 3 arriba, 4 abajo.

    Private Function pared_activa(ByVal pared As Integer) As Boolean
        Select Case pared
            Case 1
                Return camara_de_reflexiones.estado_izquierdo
            Case 2
                Return camara_de_reflexiones.estado_derecho
            Case 3
                Return camara_de_reflexiones.estado_arriba
            Case Else
                Return camara_de_reflexiones.estado_abajo
        End Select
    End Function

    Private Function subbajo_reflejado(ByVal pared As Integer, ByVal i As Integer) As subbajo
        Select Case pared
            Case 1
                Return camara_de_reflexiones.subbajo_izquierdo(i)
            Case 2
                Return camara_de_reflexiones.subbajo_derecho(i)
            Case 3
                Return camara_de_reflexiones.subbajo_arriba(i)
            Case Else
                Return camara_de_reflexiones.subbajo_abajo(i)
        End Select
    End Function

    ''' <summary>
    ''' Mirror of a plan point behind a wall, as actualiza_valores_de_sub_bajo places the images.
    ''' </summary>
    Private Function refleja(ByVal p As PointF, ByVal pared As Integer) As PointF
        Select Case pared
            Case 1
                p.X = 2 * camara_de_reflexiones.p1.X - p.X
            Case 2
                p.X = 2 * camara_de_reflexiones.p2.X - p.X
            Case 3
                p.Y = 2 * camara_de_reflexiones.p2.Y - p.Y
            Case Else
                p.Y = 2 * camara_de_reflexiones.p1.Y - p.Y
        End Select
        Return p
    End Function

    ''' <summary>
    ''' Brings the four images of every subwoofer up to its place and settings.
    ''' </summary>
    Public Sub actualiza_subs_reflejados()
        Dim i As Integer
        For i = 1 To numeromaximodesubbajos
            camara_de_reflexiones.actualiza_valores_de_sub_bajo(i, subbajo(i).imagen.ubicacion, subbajo(i))
        Next
    End Sub

    ''' <summary>
    ''' Adds to the phasor sum of one point and frequency the image sources of the active
    ''' subwoofers behind the enabled walls (first-order reflections on rigid walls).
    ''' </summary>
    Public Sub suma_subs_reflejados(ByVal punt As punto, ByVal frecuencia As Double, ByRef real As Double, ByRef imaginaria As Double)
        Dim i, pared As Integer
        Dim imagen As subbajo
        For i = 1 To numeromaximodesubbajos
            If subbajo(i).estado Then
                For pared = 1 To 4
                    If pared_activa(pared) Then
                        imagen = subbajo_reflejado(pared, i)
                        imagen.calcula_spl(punt, frecuencia, fdecorterealinferior, fdecorterealsuperior, pendiente)
                        real += imagen.amplitud * Math.Cos(imagen.angulodefase)
                        imaginaria += imagen.amplitud * Math.Sin(imagen.angulodefase)
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Draws, for every active subwoofer, its outline mirrored behind each enabled wall and the
    ''' line from the subwoofer to that image, as CheckBox12 and CheckBox11 ask.
    ''' </summary>
    Public Sub dibuja_subs_reflejados()
        Dim juego As Graphics
        Dim bmp As Bitmap
        Dim i, j, pared As Integer
        Dim puntos(50) As Point
        Dim centro As PointF

        actualiza_subs_reflejados()
        bmp = PictureBox1.Image
        juego = Graphics.FromImage(bmp)
        For i = 1 To numeromaximodesubbajos
            If subbajo(i).estado Then
                For pared = 1 To 4
                    If pared_activa(pared) Then
                        centro = subbajo_reflejado(pared, i).imagen.ubicacion
                        If camara_de_reflexiones.mostrar_fuentes_imaginarias Then
                            For j = 1 To subbajo(i).imagen.numero_de_puntos
                                puntos(j) = punto_ordenado_para_dibujar(refleja(subbajo(i).imagen.p(j), pared))
                            Next
                            For j = 1 To subbajo(i).imagen.numero_de_lineas
                                juego.DrawLine(camara_de_reflexiones.lapiz_fuentes_fantasmas, puntos(subbajo(i).imagen.par_de_puntos(j).numero_1), puntos(subbajo(i).imagen.par_de_puntos(j).numero_2))
                            Next
                        End If
                        If camara_de_reflexiones.mostrar_lineas_de_fuentes_imaginarias Then
                            juego.DrawLine(camara_de_reflexiones.lapiz_falso, punto_ordenado_para_dibujar(subbajo(i).imagen.ubicacion), punto_ordenado_para_dibujar(centro))
                        End If
                    End If
                Next
            End If
        Next
        juego.DrawImage(bmp, 0, 0)
        PictureBox1.Image = bmp
    End Sub

    ''' <summary>
    ''' Where a ray leaving desde in direction (dx, dy) meets the chamber's walls; pared tells which.
    ''' </summary>
    Private Function golpe_en_pared(ByVal desde As PointF, ByVal dx As Double, ByVal dy As Double, ByRef pared As Integer) As PointF
        Dim t, ty As Double
        t = Double.MaxValue
        If dx > 0 Then
            t = (camara_de_reflexiones.p2.X - desde.X) / dx
            pared = 2
        End If
        If dx < 0 Then
            t = (camara_de_reflexiones.p1.X - desde.X) / dx
            pared = 1
        End If
        If dy > 0 Then ty = (camara_de_reflexiones.p2.Y - desde.Y) / dy
        If dy < 0 Then ty = (camara_de_reflexiones.p1.Y - desde.Y) / dy
        If dy <> 0 And ty < t Then
            t = ty
            If dy > 0 Then
                pared = 3
            Else
                pared = 4
            End If
        End If
        Return New PointF(desde.X + t * dx, desde.Y + t * dy)
    End Function

    ''' <summary>
    ''' A ray bouncing off a side wall (1, 2) turns its x direction; off the top or bottom (3, 4), its y.
    ''' </summary>
    Private Sub refleja_en_pared(ByVal pared As Integer, ByRef dx As Double, ByRef dy As Double)
        If pared <= 2 Then
            dx = -dx
        Else
            dy = -dy
        End If
    End Sub

    ''' <summary>
    ''' Traces 36 rays, one every 10 degrees, from each active subwoofer inside the chamber. rayos
    ''' holds the source, the first hit and, if that wall reflects, the second hit; rayos_2do_orden
    ''' the leg after the second reflection. A disabled wall lets the ray out, ending its chain.
    ''' </summary>
    Public Sub calcula_trazos_de_rayos()
        Dim i, r, pared As Integer
        Dim dx, dy As Double
        Dim rayo, rayo2 As trazado_de_rayos
        For i = 1 To numeromaximodesubbajos
            rayo = subbajo(i).rayos
            rayo2 = subbajo(i).rayos_2do_orden
            rayo.numero_de_rayos = 0
            rayo2.numero_de_rayos = 0
            If camara_de_reflexiones.estado And subbajo(i).estado And camara_de_reflexiones.dentro_de_camara_de_reflexiones(subbajo(i).imagen.ubicacion) Then
                rayo.numero_de_rayos = 36
                rayo2.numero_de_rayos = 36
                ReDim rayo.puntos(36, 3), rayo.numero_de_puntos(36), rayo2.puntos(36, 2), rayo2.numero_de_puntos(36)
                For r = 1 To 36
                    dx = Math.Cos((r - 1) * Math.PI / 18)
                    dy = Math.Sin((r - 1) * Math.PI / 18)
                    rayo.puntos(r, 1) = subbajo(i).imagen.ubicacion
                    rayo.puntos(r, 2) = golpe_en_pared(rayo.puntos(r, 1), dx, dy, pared)
                    rayo.numero_de_puntos(r) = 2
                    rayo2.numero_de_puntos(r) = 0
                    If pared_activa(pared) Then
                        refleja_en_pared(pared, dx, dy)
                        rayo.puntos(r, 3) = golpe_en_pared(rayo.puntos(r, 2), dx, dy, pared)
                        rayo.numero_de_puntos(r) = 3
                        If pared_activa(pared) Then
                            refleja_en_pared(pared, dx, dy)
                            rayo2.puntos(r, 1) = rayo.puntos(r, 3)
                            rayo2.puntos(r, 2) = golpe_en_pared(rayo2.puntos(r, 1), dx, dy, pared)
                            rayo2.numero_de_puntos(r) = 2
                        End If
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Draws the traced rays: the direct leg and first reflection with the subwoofer's red pen, the
    ''' second reflection with its green one.
    ''' </summary>
    Public Sub dibuja_trazos_de_rayos()
        If Not encender_proyecto_rayos Or Not camara_de_reflexiones.estado Then Exit Sub
        Dim juego As Graphics
        Dim bmp As Bitmap
        Dim i As Integer

        bmp = PictureBox1.Image
        juego = Graphics.FromImage(bmp)
        For i = 1 To numeromaximodesubbajos
            If subbajo(i).estado Then
                dibuja_rayos(juego, subbajo(i).rayos, subbajo(i).lapiz)
                dibuja_rayos(juego, subbajo(i).rayos_2do_orden, subbajo(i).lapiz_verde)
            End If
        Next
        juego.DrawImage(bmp, 0, 0)
        PictureBox1.Image = bmp
    End Sub

    Private Sub dibuja_rayos(ByVal juego As Graphics, ByVal rayo As trazado_de_rayos, ByVal lapiz As Pen)
        Dim r, k As Integer
        For r = 1 To rayo.numero_de_rayos
            For k = 2 To rayo.numero_de_puntos(r)
                juego.DrawLine(lapiz, punto_ordenado_para_dibujar(rayo.puntos(r, k - 1)), punto_ordenado_para_dibujar(rayo.puntos(r, k)))
            Next
        Next
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged
        If controles_deshabilitados Or Not OBVOBEX_ESTA_ENCENDIDO Then Return
        camara_de_reflexiones.estado = CheckBox3.Checked
        camara_de_reflexiones.estado_izquierdo = CheckBox4.Checked
        camara_de_reflexiones.estado_derecho = CheckBox5.Checked
        camara_de_reflexiones.estado_arriba = CheckBox6.Checked
        camara_de_reflexiones.estado_abajo = CheckBox7.Checked
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged, CheckBox12.CheckedChanged
        If controles_deshabilitados Or Not OBVOBEX_ESTA_ENCENDIDO Then Return
        camara_de_reflexiones.mostrar_fuentes_imaginarias = CheckBox12.Checked
        camara_de_reflexiones.mostrar_lineas_de_fuentes_imaginarias = CheckBox11.Checked
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub trazado_de_rayos_activo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trazado_de_rayos_activo.CheckedChanged
        If controles_deshabilitados Or Not OBVOBEX_ESTA_ENCENDIDO Then Return
        encender_proyecto_rayos = trazado_de_rayos_activo.Checked
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Corners of the chamber: 20/30 lower left (p1), 31/32 upper right (p2). A move that brings
    ''' two opposite walls closer than the chamber allows is undone.
    ''' </summary>
    Private Sub esquinas_camara_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown20.ValueChanged, NumericUpDown30.ValueChanged, NumericUpDown31.ValueChanged, NumericUpDown32.ValueChanged
        If controles_deshabilitados Or Not OBVOBEX_ESTA_ENCENDIDO Then Return
        Dim p1, p2 As PointF
        p1 = camara_de_reflexiones.p1
        p2 = camara_de_reflexiones.p2
        camara_de_reflexiones.p1 = New PointF(NumericUpDown20.Value, NumericUpDown30.Value)
        camara_de_reflexiones.p2 = New PointF(NumericUpDown31.Value, NumericUpDown32.Value)
        If Not camara_de_reflexiones.autorizacion_variacion_p1_p2() Then
            camara_de_reflexiones.p1 = p1
            camara_de_reflexiones.p2 = p2
            If sender Is NumericUpDown20 Then
                sender.Value = CDec(p1.X)
            ElseIf sender Is NumericUpDown30 Then
                sender.Value = CDec(p1.Y)
            ElseIf sender Is NumericUpDown31 Then
                sender.Value = CDec(p2.X)
            Else
                sender.Value = CDec(p2.Y)
            End If
            Return
        End If
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Load sets frecorte before OBVOBEX_ESTA_ENCENDIDO, so the crossover handlers skip it and the
    ''' slope and band edges stay 0. Run once the form is on, in the order the edges need: slope,
    ''' cut-off, then the filter type's attenuation.
    ''' </summary>
    Sub ajusta_crossover_al_inicio()
        cambiodeorden_crossover(Nothing, Nothing)
        cambiodefrecuenciadecorte_crossover(Nothing, Nothing)
        cambiodefiltro_crossover(Nothing, Nothing)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        generadorfantastico_aereo()
    End Sub

    Private Sub vista_aerea_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vista_aerea.MouseEnter
        mouse_aereo = True
        vista_aerea.Focus()
    End Sub

    Private Sub vista_aerea_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vista_aerea.MouseLeave
        mouse_aereo = False
    End Sub

End Class
