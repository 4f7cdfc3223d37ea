Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called after any change of a source, microphone or option: the plan is cleared (the level map
    ''' no longer holds) and redrawn, rays included, and the frequency response is recomputed when
    ''' check_automaticamente is on; otherwise the actualiza_resp_frecuencia button does it.
    ''' </summary>
    Public Sub variacion_respuesta_frecuencia()
        borrar_campo()
        dibujador()
        If automaticamente Then
            borrar_respfrecuencia()
            genera_respuesta_frecuencia()
        End If
    End Sub

    ''' <summary>
    ''' Redraw after a change of view (zoom, pan) or of a drawing: the rays are drawn as they were.
    ''' </summary>
    Public Sub variacion_dibujo_campo_sonoro()
        borrar_campo()
        dibujador_asociado_a_variacion_dibujo()
    End Sub

    Public Function punto_ordenado_para_dibujar(ByVal p As PointF) As Point
        Return New Point(ordenada(p.X), absisa(p.Y))
    End Function

    ''' <summary>
    ''' Audience surfaces: the floor line from p1 to p2, the ear line alto_del_publico above it and a
    ''' dot at each listener point. The one picked for erasing, or inside the erase box, is red; while
    ''' drawing one, the line from the press point follows the cursor.
    ''' </summary>
    Public Sub dibuja_superficies()
        Dim juego As Graphics
        Dim bmp As Bitmap
        Dim lapiz As Pen
        Dim rojo As New Pen(Color.Red, 1)
        Dim i, j As Integer
        bmp = PictureBox1.Image
        juego = Graphics.FromImage(bmp)
        For i = 1 To numero_maximo_de_superficies
            If piso(i).estado Then
                lapiz = lapiz_superficies
                If borrando And Not boton_izquierdo_apretado And indicador_borrar = 3 And i = indicedmenor Then lapiz = rojo
                If borrando And boton_izquierdo_apretado And piso(i).p1.x > xapreta And piso(i).p1.x < xahora And piso(i).p2.x > xapreta And piso(i).p2.x < xahora And piso(i).p1.y < yapreta And piso(i).p1.y > yahora And piso(i).p2.y < yapreta And piso(i).p2.y > yahora Then lapiz = rojo
                juego.DrawLine(lapiz, CSng(ordenada(piso(i).p1.x)), CSng(absisa(piso(i).p1.y)), CSng(ordenada(piso(i).p2.x)), CSng(absisa(piso(i).p2.y)))
                juego.DrawLine(lapiz, CSng(ordenada(piso(i).punto_inicial.x)), CSng(absisa(piso(i).punto_inicial.y)), CSng(ordenada(piso(i).punto_final.x)), CSng(absisa(piso(i).punto_final.y)))
                For j = 0 To piso(i).numero_de_pasos
                    juego.DrawEllipse(lapiz, CSng(ordenada(piso(i).punto(j).x) - 1), CSng(absisa(piso(i).punto(j).y) - 1), 2, 2)
                Next
            End If
        Next
        If MouseButtons = Windows.Forms.MouseButtons.Left And dibujando_superficie Then
            juego.DrawLine(lapiz_superficies, CSng(ordenada(linea_utilitaria.x1)), CSng(absisa(linea_utilitaria.y1)), CSng(ordenada(xahora)), CSng(absisa(yahora)))
        End If
        juego.DrawImage(bmp, 0, 0)
        PictureBox1.Image = bmp
    End Sub

    ''' <summary>
    ''' Standing figures: head, body, arms and legs from the points of humano.configura_puntos; red
    ''' when picked for erasing or inside the erase box.
    ''' </summary>
    Public Sub dibuja_humanos()
        Dim juego As Graphics
        Dim bmp As Bitmap
        Dim lapiz As Pen
        Dim rojo As New Pen(Color.Red, 1)
        Dim i As Integer
        bmp = PictureBox1.Image
        juego = Graphics.FromImage(bmp)
        For i = 1 To numero_maximo_de_humanos
            If humano(i).estado Then
                lapiz = lapiz_humanos
                If borrando And Not boton_izquierdo_apretado And indicador_borrar = 2 And i = indicedmenor Then lapiz = rojo
                If borrando And boton_izquierdo_apretado And humano(i).corazon.x < xahora And humano(i).corazon.x > xapreta And humano(i).corazon.y < yapreta And humano(i).corazon.y > yahora Then lapiz = rojo
                With humano(i)
                    juego.DrawEllipse(lapiz, CSng(ordenada(.cabeza1.x)), CSng(absisa(.cabeza1.y)), CSng(ordenada(.cabeza2.x) - ordenada(.cabeza1.x)), CSng(absisa(.cabeza2.y) - absisa(.cabeza1.y)))
                    juego.DrawLine(lapiz, CSng(ordenada(.cuello.x)), CSng(absisa(.cuello.y)), CSng(ordenada(.cadera.x)), CSng(absisa(.cadera.y)))
                    juego.DrawLine(lapiz, CSng(ordenada(.corazon.x)), CSng(absisa(.corazon.y)), CSng(ordenada(.mano1.x)), CSng(absisa(.mano1.y)))
                    juego.DrawLine(lapiz, CSng(ordenada(.corazon.x)), CSng(absisa(.corazon.y)), CSng(ordenada(.mano2.x)), CSng(absisa(.mano2.y)))
                    juego.DrawLine(lapiz, CSng(ordenada(.cadera.x)), CSng(absisa(.cadera.y)), CSng(ordenada(.pie1.x)), CSng(absisa(.pie1.y)))
                    juego.DrawLine(lapiz, CSng(ordenada(.cadera.x)), CSng(absisa(.cadera.y)), CSng(ordenada(.pie2.x)), CSng(absisa(.pie2.y)))
                End With
            End If
        Next
        juego.DrawImage(bmp, 0, 0)
        PictureBox1.Image = bmp
    End Sub

    ''' <summary>
    ''' The erase box from the press point to the cursor, whichever way it was dragged.
    ''' </summary>
    Public Sub dibuja_cuadradito_seleccion()
        Dim juego As Graphics
        Dim bmp As Bitmap
        Dim x1aux, y1aux, x2aux, y2aux As Integer
        bmp = PictureBox1.Image
        juego = Graphics.FromImage(bmp)
        x1aux = ordenada(xapreta)
        y1aux = absisa(yapreta)
        x2aux = ordenada(xahora)
        y2aux = absisa(yahora)
        juego.DrawRectangle(lapiz_cuadradito_seleccion, Math.Min(x1aux, x2aux), Math.Min(y1aux, y2aux), Math.Abs(x2aux - x1aux), Math.Abs(y2aux - y1aux))
        juego.DrawImage(bmp, 0, 0)
        PictureBox1.Image = bmp
    End Sub

    ''' <summary>
    ''' Paints the legend strip: row j stands for maximonps - (j - 50) / 10 dB, the scale that
    ''' maneja_valores_versus_colores_tabla_nps writes on it, in the colour the map gives that level
    ''' (colornps by tenths of a dB above minimonps, or colorescambiados in 5 dB bands).
    ''' </summary>
    Private Sub pinta_colores_tabla_nps()
        Dim bmp As Bitmap
        Dim juego As Graphics
        Dim lapiz As New Pen(Color.Black, 1)
        Dim j, indice, banda As Integer
        If colores_cambiados Then
            bmp = New Bitmap(bodega.borradorcolores2.Image)
        Else
            bmp = New Bitmap(bodega.borradorcolores.Image)
        End If
        juego = Graphics.FromImage(bmp)
        For j = 0 To bmp.Height - 1
            indice = Math.Round(10 * (maximonps - minimonps) - (j - 50))
            If colores_cambiados Then
                banda = Math.Truncate(indice / 50) + 1
                If banda > 9 Then banda = 9
                If banda < 1 Then banda = 1
                lapiz.Color = colorescambiados(banda)
            ElseIf indice < 0 Then
                lapiz.Color = colornpscero
            ElseIf indice > UBound(colornps) Then
                lapiz.Color = colorpotente
            Else
                lapiz.Color = colornps(indice)
            End If
            juego.DrawLine(lapiz, 0, j, bmp.Width, j)
        Next
        colores.Image = bmp
    End Sub

    ''' <summary>
    ''' Redraws the level axis beside respfrecuencia on a copy of the respaldo_db template: one label
    ''' per horizontal grid line of dibujar_grilla_frecuencia (every 20 pixels).
    ''' </summary>
    Public Sub actualiza_rejilla_db()
        Dim mapa As New Bitmap(bodega.respaldo_db.Image)
        Dim g As Graphics = Graphics.FromImage(mapa)
        Dim mypen As New Pen(Color.Black, 0)
        Dim myfont As New Font("arial", 8)
        Dim i As Integer
        Dim j As Double
        For i = 20 To respfrecuencia.Height - 10 Step 20
            j = Math.Round(nivel_db_abajo + (respfrecuencia.Height - i) * factorzoom_db)
            g.DrawLine(mypen, mapa.Width - 8, i, mapa.Width, i)
            g.DrawString(j & " dB", myfont, Brushes.Black, 0, i - 7)
        Next
        rejilla_db.Image = mapa
    End Sub

    ' The wheel over the graph takes one octave off or on the frequency axis (1 to 10 octaves),
    ' keeping the frequency under the pointer in its column.
    Private Sub zoomin_frecuencia()
        If octavas > 1 Then cambia_octavas(octavas - 1)
    End Sub

    Private Sub zoomout_frecuencia()
        If octavas < 10 Then cambia_octavas(octavas + 1)
    End Sub

    Private Sub cambia_octavas(ByVal nuevas_octavas As Double)
        Dim columna As Integer = respfrecuencia.PointToClient(MousePosition).X
        Dim frecuencia_columna As Double = frecuencia_izquierda * raiz_n_de_2 ^ columna
        octavas = nuevas_octavas
        raiz_n_de_2 = 2 ^ (octavas / respfrecuencia.Width)
        frecuencia_izquierda = frecuencia_columna / raiz_n_de_2 ^ columna
        If frecuencia_izquierda < 20 Then frecuencia_izquierda = 20
        frecuencia_derecha = frecuencia_izquierda * 2 ^ octavas
        If frecuencia_derecha > 20480 Then
            frecuencia_izquierda = 20480 / 2 ^ octavas
            frecuencia_derecha = 20480
        End If
        actualiza_rejilla_frecuencia()
        borrar_respfrecuencia()
        genera_respuesta_frecuencia()
    End Sub

    ' The wheel over the dB axis narrows or widens the level range in 10 dB steps (10 to 190 dB),
    ' keeping the level under the pointer in its row, within 0 to 193 dB.
    Private Sub zoomin_rejilla_db()
        If rango_dinamico_db > 10 Then cambia_rango_db(rango_dinamico_db - 10)
    End Sub

    Private Sub zoomout_rejilla_db()
        If rango_dinamico_db < 190 Then cambia_rango_db(rango_dinamico_db + 10)
    End Sub

    Private Sub cambia_rango_db(ByVal rango As Double)
        Dim fila As Integer = respfrecuencia.Height - respfrecuencia.PointToClient(MousePosition).Y
        Dim nivel As Double = nivel_db_abajo + fila * factorzoom_db
        rango_dinamico_db = rango
        factorzoom_db = rango_dinamico_db / respfrecuencia.Height
        nivel_db_abajo = nivel - fila * factorzoom_db
        If nivel_db_abajo < 0 Then nivel_db_abajo = 0
        nivel_db_arriba = nivel_db_abajo + rango_dinamico_db
        If nivel_db_arriba > 193 Then
            nivel_db_arriba = 193
            nivel_db_abajo = 193 - rango_dinamico_db
        End If
        actualiza_rejilla_db()
        borrar_respfrecuencia()
        genera_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' The icons of Panel10 (and the L, E, H, D keys) and the buttons of the drawing tab share the
    ''' modes: each runs its tab twin, then every icon shows bodega's *_on image while its mode is on.
    ''' </summary>
    Private Sub dubujasuperficie_boton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dubujasuperficie_boton.Click, dibujoactivado_boton.Click, borrar_boton.Click, dibujahumano_boton.Click, medirdistancia_boton.Click, dibujoactivado_.Click, borrar.Click, borrar2.Click, dibujahumano.Click, medirdistancia.Click, dibujasuperficie.Click
        If sender Is dibujoactivado_boton Or sender Is dibujoactivado_ Then
            dibujoactivado_Click(sender, e)
        ElseIf sender Is borrar_boton Or sender Is borrar Or sender Is borrar2 Then
            borrar_Click(sender, e)
        ElseIf sender Is dibujahumano_boton Or sender Is dibujahumano Then
            dibujahumano_Click(sender, e)
        ElseIf sender Is medirdistancia_boton Or sender Is medirdistancia Then
            medirdistancia_Click(sender, e)
        ElseIf sender Is dubujasuperficie_boton Or sender Is dibujasuperficie Then
            dibujasuperficie_Click(sender, e)
        End If
        If dibujando Then
            dibujoactivado_boton.Image = bodega.dibujoactivado_boton_on.Image
        Else
            dibujoactivado_boton.Image = bodega.dibujoactivado_boton.Image
        End If
        If borrando Then
            borrar_boton.Image = bodega.borrar_boton_on.Image
        Else
            borrar_boton.Image = bodega.borrar_boton.Image
        End If
        If dibujando_humanos Then
            dibujahumano_boton.Image = bodega.dibujahumano_boton_on.Image
        Else
            dibujahumano_boton.Image = bodega.dibujahumano_boton.Image
        End If
        If midiendo Then
            medirdistancia_boton.Image = bodega.medirdistancia_boton_on.Image
        Else
            medirdistancia_boton.Image = bodega.medirdistancia_boton.Image
        End If
        If dibujando_superficie Then
            dubujasuperficie_boton.Image = bodega.dubujasuperficie_boton_on.Image
        Else
            dubujasuperficie_boton.Image = bodega.dubujasuperficie_boton.Image
        End If
    End Sub

    ''' <summary>
    ''' Measuring mode, exclusive like its siblings: a drag on the plan shows the distance and the
    ''' time of flight (dibuja_linea_medicion).
    ''' </summary>
    Private Sub medirdistancia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dibujando = False
        dibujoactivado_.BackColor = Color.LightGray
        borrando = False
        borrar.BackColor = Color.LightGray
        borrar2.BackColor = Color.LightGray
        dibujando_humanos = False
        dibujahumano.BackColor = Color.LightGray
        dibujando_superficie = False
        dibujasuperficie.BackColor = Color.LightGray
        If midiendo = True Then
            midiendo = False
            medirdistancia.BackColor = Color.LightGray
        Else
            midiendo = True
            medirdistancia.BackColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Tracks the cursor in world metres (xahora, yahora, shown in xinmediato / yinmediato). A left
    ''' drag with no tool on moves the plan; with a tool on, the drawings are redrawn over the kept
    ''' image (bodega.memoriavisual) to show the line, surface, measure or erase box in progress. In
    ''' erase mode the element nearest the cursor is picked (red) for a click to delete.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And Not (dibujando Or dibujando_superficie Or midiendo Or borrando Or dibujando_humanos) Then
            ' The point grabbed at MouseDown (xinicio, yinicio) stays under the cursor, with the
            ' limits zoomin keeps.
            xizquierdo = xinicio - e.X / (10 * factorzoom)
            yabajo = yinicio - (PictureBox1.Height - e.Y) / (10 * factorzoom)
            If xizquierdo < xminimo Then xizquierdo = xminimo
            If xizquierdo + ancho > xmaximo Then xizquierdo = xmaximo - ancho
            If yabajo < yminimo Then yabajo = yminimo
            If yabajo + alto > ymaximo Then yabajo = ymaximo - alto
            xderecho = xizquierdo + ancho
            yarriba = yabajo + alto
            variacion_dibujo_campo_sonoro()
            actualizarejillas()
        End If
        xahora = e.X / (10 * factorzoom) + xizquierdo
        yahora = (PictureBox1.Height - e.Y) / (10 * factorzoom) + yabajo
        xinmediato.Text = Replace(Math.Round(xahora, 2), ",", ".")
        yinmediato.Text = Replace(Math.Round(yahora, 2), ",", ".")
        If e.Button = Windows.Forms.MouseButtons.Left Then boton_izquierdo_apretado = True
        If borrando And e.Button = Windows.Forms.MouseButtons.None Then elige_elemento_a_borrar()
        If borrando Or (e.Button = Windows.Forms.MouseButtons.Left And (dibujando Or dibujando_superficie Or midiendo)) Then
            dibujamicrofonos()
            dibuja_superficies()
            dibuja_lineas_humanos_y_palabras()
        End If
    End Sub

    ''' <summary>
    ''' Picks the line (by its middle), human (by corazon) or surface (by its middle) nearest the
    ''' cursor: indicador_borrar 1, 2 or 3 and its index in indicedmenor; 0 when there is none.
    ''' </summary>
    Private Sub elige_elemento_a_borrar()
        Dim i As Integer
        Dim d, dmenor As Double
        Dim cursor As New PointF(xahora, yahora)
        dmenor = Double.MaxValue
        indicador_borrar = 0
        For i = 1 To 1000
            If linea(i).estado Then
                d = distancia_2d(linea(i).punto_medio, cursor)
                If d < dmenor Then
                    dmenor = d
                    indicedmenor = i
                    indicador_borrar = 1
                End If
            End If
        Next
        For i = 1 To numero_maximo_de_humanos
            If humano(i).estado Then
                d = distancia_2d(New PointF(humano(i).corazon.x, humano(i).corazon.y), cursor)
                If d < dmenor Then
                    dmenor = d
                    indicedmenor = i
                    indicador_borrar = 2
                End If
            End If
        Next
        For i = 1 To numero_maximo_de_superficies
            If piso(i).estado Then
                d = distancia_2d(New PointF((piso(i).p1.x + piso(i).p2.x) / 2, (piso(i).p1.y + piso(i).p2.y) / 2), cursor)
                If d < dmenor Then
                    dmenor = d
                    indicedmenor = i
                    indicador_borrar = 3
                End If
            End If
        Next
    End Sub

    ' Over the plan the wheel and the I / O keys zoom it, so it takes the keyboard.
    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        mouse_campo = True
        PictureBox1.Focus()
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        mouse_campo = False
    End Sub

    ' A click on the plan keeps the point in memory (xmemoria, ymemoria) for the Set buttons.
    Private Sub PictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        xmemoria.Text = Replace(Math.Round(xahora, 2), ",", ".")
        ymemoria.Text = Replace(Math.Round(yahora, 2), ",", ".")
    End Sub

    ' Anchors of the drag in respfrecuencia_MouseMove: the press point and the window it started
    ' from.
    Private Sub respfrecuencia_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles respfrecuencia.MouseDown
        memoria_frecuencia_x = e.X
        memoria_frecuencia_y = e.Y
        comparacion_frecuencia_x = frecuencia_izquierda
        comparacion_frecuencia_y = nivel_db_abajo
    End Sub

    Private Sub respfrecuencia_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles respfrecuencia.MouseEnter
        mouse_frecuencia = True
        respfrecuencia.Focus()
    End Sub

    Private Sub respfrecuencia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles respfrecuencia.MouseLeave
        mouse_frecuencia = False
    End Sub

    Private Sub rejilla_db_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rejilla_db.MouseEnter
        mouse_rejilla_db = True
        rejilla_db.Focus()
    End Sub

    Private Sub rejilla_db_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rejilla_db.MouseLeave
        mouse_rejilla_db = False
    End Sub

    Private Sub actualiza_resp_frecuencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actualiza_resp_frecuencia.Click
        borrar_respfrecuencia()
        genera_respuesta_frecuencia()
    End Sub

    Private Sub check_mic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check_mic1.CheckedChanged, check_mic2.CheckedChanged, check_mic3.CheckedChanged, check_mic4.CheckedChanged, check_mic5.CheckedChanged, check_mic6.CheckedChanged, check_mic7.CheckedChanged, check_mic8.CheckedChanged, check_mic9.CheckedChanged, check_mic10.CheckedChanged
        If OBVOBEX_ESTA_ENCENDIDO = False Then Exit Sub
        Dim i As Integer
        For i = 1 To 10
            If sender.Equals(check_mic(i)) Then mic(i).estado = check_mic(i).Checked
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ' The grid options keep their flag even before Load (the designer checks them); the redraw
    ' waits for Load.
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        dibujar_rejillas_campo_sonoro = CheckBox1.Checked
        If OBVOBEX_ESTA_ENCENDIDO = False Then Exit Sub
        variacion_dibujo_campo_sonoro()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        dibujar_rejillas_respuesta_de_frecuencia = CheckBox2.Checked
        If OBVOBEX_ESTA_ENCENDIDO = False Then Exit Sub
        borrar_respfrecuencia()
        genera_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Inverts the background of the plan (the erase images of both layouts) and switches the
    ''' drawings to the other colour set: white (1) on the dark field, black (2) on the light one.
    ''' </summary>
    Private Sub inviertecolores_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inviertecolores.CheckedChanged
        If OBVOBEX_ESTA_ENCENDIDO = False Then Exit Sub
        Dim negativo As New Imaging.ImageAttributes
        negativo.SetColorMatrix(New Imaging.ColorMatrix(New Single()() {New Single() {-1, 0, 0, 0, 0}, New Single() {0, -1, 0, 0, 0}, New Single() {0, 0, -1, 0, 0}, New Single() {0, 0, 0, 1, 0}, New Single() {1, 1, 1, 0, 1}}))
        For Each fondo As PictureBox In New PictureBox() {bodega.borra_chico, bodega.borra_grande}
            Dim bmp As New Bitmap(fondo.Image.Width, fondo.Image.Height)
            Graphics.FromImage(bmp).DrawImage(fondo.Image, New Rectangle(0, 0, bmp.Width, bmp.Height), 0, 0, bmp.Width, bmp.Height, GraphicsUnit.Pixel, negativo)
            fondo.Image = bmp
        Next
        If cambio_visual Then
            bodega.borra.Image = bodega.borra_grande.Image
        Else
            bodega.borra.Image = bodega.borra_chico.Image
        End If
        If inviertecolores.Checked Then
            tipo_de_color_obvobex = 2
        Else
            tipo_de_color_obvobex = 1
        End If
        seleccionar_colores_dibujo(tipo_de_color_obvobex)
        variacion_dibujo_campo_sonoro()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        cambio_visual = Not cambio_visual
        cambio_de_visualizacion()
    End Sub

    ' Scroll bars for small screens; supermousewheel switches them off while zooming.
    Private Sub autos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autos.Click
        Me.AutoScroll = Not Me.AutoScroll
        If Me.AutoScroll Then
            autos.BackColor = Color.Red
        Else
            autos.BackColor = Color.LightGray
        End If
    End Sub

    ' A/B comparison: Button48 keeps a copy of the plan in bodega.memoria1, Button46 shows it and
    ' Button47 shows again the last drawn plan (bodega.memoria2, set by dibujador).
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        bodega.memoria1.Image = New Bitmap(PictureBox1.Image)
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        PictureBox1.Image = New Bitmap(bodega.memoria1.Image)
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        PictureBox1.Image = New Bitmap(bodega.memoria2.Image)
    End Sub

    ''' <summary>
    ''' Texts of the plan: any of the five rows' controls (index in Tag) copies the row into
    ''' palabra(i) and redraws.
    ''' </summary>
    Private Sub palabra_CambioDeValor(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check_palabra1.CheckedChanged, check_palabra2.CheckedChanged, check_palabra3.CheckedChanged, check_palabra4.CheckedChanged, check_palabra5.CheckedChanged, frase1.TextChanged, frase2.TextChanged, frase3.TextChanged, frase4.TextChanged, frase5.TextChanged, size_palabra1.ValueChanged, size_palabra2.ValueChanged, size_palabra3.ValueChanged, size_palabra4.ValueChanged, size_palabra5.ValueChanged, x_palabra1.ValueChanged, x_palabra2.ValueChanged, x_palabra3.ValueChanged, x_palabra4.ValueChanged, x_palabra5.ValueChanged, y_palabra1.ValueChanged, y_palabra2.ValueChanged, y_palabra3.ValueChanged, y_palabra4.ValueChanged, y_palabra5.ValueChanged
        If OBVOBEX_ESTA_ENCENDIDO = False Or controles_deshabilitados Then Exit Sub
        Dim i As Integer = CInt(sender.Tag)
        palabra(i).estado = check_palabra(i).Checked
        palabra(i).text = frase(i).Text
        palabra(i).size = size_palabra(i).Value
        palabra(i).ubicacion = New PointF(x_palabra(i).Value, y_palabra(i).Value)
        variacion_dibujo_campo_sonoro()
    End Sub

    ' set_palabra: the text goes to the last point clicked on the plan and is shown.
    Private Sub set_palabra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles set_palabra1.Click, set_palabra2.Click, set_palabra3.Click, set_palabra4.Click, set_palabra5.Click
        Dim i As Integer = CInt(sender.Tag)
        x_palabra(i).Value = CDec(Val(xmemoria.Text))
        y_palabra(i).Value = CDec(Val(ymemoria.Text))
        check_palabra(i).Checked = True
        palabra_CambioDeValor(sender, e)
    End Sub

    ''' <summary>
    ''' Circles 1 to 3: centre, radius and check box (index in Tag) go into circulo(i).
    ''' </summary>
    Private Sub circulo_CambioDeValor(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown37.ValueChanged, NumericUpDown38.ValueChanged, NumericUpDown39.ValueChanged, NumericUpDown40.ValueChanged, NumericUpDown41.ValueChanged, NumericUpDown42.ValueChanged, NumericUpDown43.ValueChanged, NumericUpDown44.ValueChanged, NumericUpDown45.ValueChanged, CheckBox13.CheckedChanged, CheckBox14.CheckedChanged, CheckBox15.CheckedChanged
        If OBVOBEX_ESTA_ENCENDIDO = False Or controles_deshabilitados Then Exit Sub
        Dim i As Integer = CInt(sender.Tag)
        circulo(i).ubicacion = New PointF(ubicacion_circulo_x(i).Value, ubicacion_circulo_y(i).Value)
        circulo(i).radio = radio_circulo(i).Value
        circulo(i).estado = estado_circulo(i).Checked
        circulo(i).actualizar_puntos()
        variacion_dibujo_campo_sonoro()
    End Sub

    ' Set of a circle: centred on the last point clicked on the plan, and shown.
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click, Button24.Click, Button25.Click
        Dim i As Integer = CInt(sender.Tag)
        ubicacion_circulo_x(i).Value = CDec(Val(xmemoria.Text))
        ubicacion_circulo_y(i).Value = CDec(Val(ymemoria.Text))
        estado_circulo(i).Checked = True
        circulo_CambioDeValor(sender, e)
    End Sub

End Class
