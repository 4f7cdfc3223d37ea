' Draws the acoustic plan's layers onto the bitmap shown in PictureBox1 and handles the microphone
' controls. dibujamicrofonos starts each redraw from a fresh copy of bodega.memoriavisual.Image
' and adds the microphones. The other dibuja_* methods draw over PictureBox1.Image in place: they
' open a Graphics on it, draw, draw the bitmap onto itself, assign it back and dispose the
' Graphics. Shapes are stored in model coordinates and pass through ordenada (x) and absisa (y),
' or punto_ordenado_para_dibujar, on every draw. The microphone handlers update mic(i), call
' mic(i).actualizarp and then variacion_respuesta_frecuencia.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

#Region "variables p"

#End Region

    ''' <summary>
    ''' Writes numeric scale labels down the left edge of the colores image, counting down in steps
    ''' of 6 from maximonps.
    ''' </summary>
    Private Sub maneja_valores_versus_colores_tabla_nps()
        Dim imagen As Image
        Dim bmp, bmp2 As Bitmap
        Dim juego As Graphics
        Dim color_texto As Color
        imagen = colores.Image
        If colores_cambiados Then
            imagen = colores.Image
        Else
            imagen = colores.Image
        End If
        ' new Bitmap(Image) makes a 32bpp copy that Graphics.FromImage can draw on. The old image
        ' is disposed once colores holds the copy, so no other reference to it may be used
        ' afterwards.
        bmp2 = New Bitmap(imagen)
        colores.Image = bmp2
        imagen.Dispose()
        bmp = colores.Image
        juego = Graphics.FromImage(bmp)
        color_texto = Color.Black
        Dim lapizunolarguito As Pen
        lapizunolarguito = New Pen(color_texto, 0)
        Dim fuentecita As New Font("arial", 10)
        Dim i As Integer
        Dim j As Integer
        i = 1
        ' j takes 50, 110, …, 470, giving eight labels at y = j - 5. With maximonps = 100 they
        ' read 100, 94, 88, …, 58, from top to bottom.
        For j = 50 To 499 Step 60
            juego.DrawString(maximonps + 6 - i * 6, fuentecita, Brushes.Black, 0, j - 5)
            i = i + 1
        Next
        juego.DrawImage(bmp, 0, 0)
        colores.Image = bmp
        juego.Dispose()
        lapizunolarguito.Dispose()
        fuentecita.Dispose()
    End Sub


    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton_instalacion.Click
        ' Opens or closes the rigging view. On opening, the scale fits the number of boxes as a
        ' change of that number does (a project opened before sets no scale).
        panelinstalacion.Visible = Not panelinstalacion.Visible
        If Not panelinstalacion.Visible Then Exit Sub
        ' For example, 16 boxes give 16 / 5.3 ≈ 3.02. Four boxes give 0.75, which Math.Max raises
        ' to 1, so the zoom never falls below 1.
        zoom_actual_instalacion = Math.Max(arrayelipsis.numerodealtavoces / 5.3, 1)
        factorzoom_instalacion = zoom_actual_instalacion
        panelinstalacion.BringToFront()
        actualizaydibuja_instalacion()
    End Sub

    Private Sub botonopciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles botonopciones.Click

    End Sub
    ''' <summary>
    ''' Resets PictureBox1 to a copy of the base plan in bodega.memoriavisual and draws each active
    ''' microphone on it. Anything drawn on PictureBox1.Image before this call is lost, so the other
    ''' dibuja_* methods must run after it to appear.
    ''' </summary>
    Private Sub dibujamicrofonos()


        Dim juego As Graphics

        Dim color_texto As Color
        Dim bmp As Bitmap
        Dim fuentecita As Font
        Dim imagen As Image = bodega.memoriavisual.Image
        ' Drawing on a copy leaves bodega.memoriavisual.Image untouched, so every redraw starts
        ' from the same clean background.
        bmp = New Bitmap(imagen)
        Dim imagen_anterior As Image = PictureBox1.Image
        PictureBox1.Image = bmp
        ' bodega.memoria2 keeps the last drawn plan for Button47, so that image stays.
        If imagen_anterior IsNot Nothing AndAlso imagen_anterior IsNot imagen AndAlso imagen_anterior IsNot bodega.memoria2.Image Then
            imagen_anterior.Dispose()
        End If

        'dibuja corazones de micrifonos
        Dim lineadeleft(10), lineaderight(10) As Point
        Dim circulosizquierda(10) As Rectangle
        Dim circulosderecha(10) As Rectangle
        Dim puntoycirculo(10) As Point
        Dim puntos(10, 7) As Point
        Dim microfonito As Integer


        ' Pixel geometry is computed for all ten microphones, active or not. Index 0 of each array
        ' is never used.
        For microfonito = 1 To 10
            circulosizquierda(microfonito).X = ordenada(mic(microfonito).punto1_circulo1.x)


            circulosizquierda(microfonito).Y = absisa(mic(microfonito).punto1_circulo1.y)
            ' Math.Abs keeps the size positive whichever corner of the ellipse comes first, but X
            ' and Y always come from punto1. The ellipse therefore only lands correctly when
            ' punto1 is the top-left corner after conversion.
            circulosizquierda(microfonito).Width = Math.Abs(ordenada(mic(microfonito).punto1_circulo1.x) - ordenada(mic(microfonito).punto2_circulo1.x))
            circulosizquierda(microfonito).Height = Math.Abs(absisa(mic(microfonito).punto1_circulo1.y) - absisa(mic(microfonito).punto2_circulo1.y))
            circulosderecha(microfonito).X = ordenada(mic(microfonito).punto1_circulo2.x)
            circulosderecha(microfonito).Y = absisa(mic(microfonito).punto1_circulo2.y)
            circulosderecha(microfonito).Width = Math.Abs(ordenada(mic(microfonito).punto1_circulo2.x) - ordenada(mic(microfonito).punto2_circulo2.x))
            circulosderecha(microfonito).Height = Math.Abs(absisa(mic(microfonito).punto1_circulo2.y) - absisa(mic(microfonito).punto2_circulo2.y))

            puntos(microfonito, 1).X = ordenada(mic(microfonito).p1.x)
            puntos(microfonito, 1).Y = absisa(mic(microfonito).p1.y)
            puntos(microfonito, 2).X = ordenada(mic(microfonito).p2.x)
            puntos(microfonito, 2).Y = absisa(mic(microfonito).p2.y)
            puntos(microfonito, 3).X = ordenada(mic(microfonito).p3.x)
            puntos(microfonito, 3).Y = absisa(mic(microfonito).p3.y)
            puntos(microfonito, 4).X = ordenada(mic(microfonito).p4.x)
            puntos(microfonito, 4).Y = absisa(mic(microfonito).p4.y)
            puntos(microfonito, 5).X = ordenada(mic(microfonito).p5.x)
            puntos(microfonito, 5).Y = absisa(mic(microfonito).p5.y)
            puntos(microfonito, 6).X = ordenada(mic(microfonito).p6.x)
            puntos(microfonito, 6).Y = absisa(mic(microfonito).p6.y)
            puntos(microfonito, 7).X = ordenada(mic(microfonito).p7.x)
            puntos(microfonito, 7).Y = absisa(mic(microfonito).p7.y)
        Next

        bmp = PictureBox1.Image
        juego = Graphics.FromImage(bmp)
        color_texto = Color.White
        'fuente nuemero microfono:
        fuentecita = New Font("arial", 5 * factorzoom)

        ' Only microphones with estado set are drawn: segments 1–2, 3–4, 4–5, 5–6 and 5–7, a gray
        ' right circle, a blue left circle and the number at punto_numero. The text font is 5 ×
        ' factorzoom points, which must be positive for Font to accept it.
        For microfonito = 1 To 10
            If mic(microfonito).estado Then
                juego.DrawLine(lapiz_microfonos, puntos(microfonito, 1), puntos(microfonito, 2))
                juego.DrawLine(lapiz_microfonos, puntos(microfonito, 3), puntos(microfonito, 4))
                juego.DrawLine(lapiz_microfonos, puntos(microfonito, 4), puntos(microfonito, 5))
                juego.DrawLine(lapiz_microfonos, puntos(microfonito, 5), puntos(microfonito, 6))
                juego.DrawLine(lapiz_microfonos, puntos(microfonito, 5), puntos(microfonito, 7))

                juego.FillEllipse(Brushes.Gray, circulosderecha(microfonito)) 'el gris se deberia hacer bien
                juego.DrawEllipse(lapiz_microfonos, circulosderecha(microfonito))
                juego.FillEllipse(Brushes.Blue, circulosizquierda(microfonito))
                juego.DrawEllipse(lapiz_microfonos, circulosizquierda(microfonito))
                juego.DrawString(microfonito.ToString, fuentecita, pinta_color_texto, ordenada(mic(microfonito).punto_numero.x), absisa(mic(microfonito).punto_numero.y))

            End If
        Next
        juego.DrawImage(bmp, 0, 0) 'finalmente los miceros
        PictureBox1.Image = bmp
        juego.Dispose()
        fuentecita.Dispose()


    End Sub
    ''' <summary>
    ''' Draws each active text label at its model position, with a font of palabra(i).size ×
    ''' factorzoom points.
    ''' </summary>
    Private Sub dibuja_palabras()
        Dim juego As Graphics
        Dim color_texto As Color
        Dim bmp As Bitmap
        Dim fuentecita(20) As Font
        bmp = PictureBox1.Image
        juego = Graphics.FromImage(bmp)

        color_texto = Color.White
        Dim i As Integer
        ' fuentecita has slots 0 to 20, so the loop stays in range only while
        ' numero_maximo_de_palabras is 20 or less.
        For i = 1 To numero_maximo_de_palabras
            If palabra(i).estado Then
                ' A font is created and disposed for each label. For example, size 8 at factorzoom
                ' 1.5 gives a 12-point font.
                fuentecita(i) = New Font("arial", palabra(i).size * factorzoom)

                juego.DrawString(palabra(i).text, fuentecita(i), pinta_color_texto, ordenada(palabra(i).ubicacion.X), absisa(palabra(i).ubicacion.Y))
                fuentecita(i).Dispose()

            End If
        Next

        juego.DrawImage(bmp, 0, 0) 'finalmente los miceros
        PictureBox1.Image = bmp
        juego.Dispose()

    End Sub
    ''' <summary>
    ''' One handler serves all ten placement buttons. It activates the microphone whose micro(i)
    ''' raised the click and places it at the coordinates shown in xmemoria and ymemoria.
    ''' </summary>
    Private Sub mico10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mico10.Click, mico9.Click, mico8.Click, mico7.Click, mico6.Click, mico5.Click, mico4.Click, mico3.Click, mico2.Click, mico1.Click
        Dim i As Integer
        For i = 1 To 10
            ' The index is found by comparing sender against micro(i), so micro must list the
            ' controls in the same order as mic.
            If (sender.Equals(micro(i))) Then
                mic(i).estado = True
                ' Val returns 0 when the text does not begin with a number, so an empty or
                ' non-numeric field places the microphone at 0.
                mic(i).x = Val(xmemoria.Text)
                mic(i).y = Val(ymemoria.Text)
                ' The number boxes and the check box are set so they show the new position and
                ' state. actualizarp then rebuilds the microphone's drawing points from x and y.
                mxx(i).Value = CDec(mic(i).x)
                myy(i).Value = CDec(mic(i).y)
                check_mic(i).Checked = True
                mic(i).actualizarp()
            End If
        Next
        ' This runs even when no micro(i) matched sender.
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton_microfonos.Click

    End Sub

    ''' <summary>
    ''' Copies the edited x value into the matching mic(i), rebuilds its points and recomputes the
    ''' response. The y handler below does the same for y.
    ''' </summary>
    Private Sub mx10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mx1.ValueChanged, mx2.ValueChanged, mx3.ValueChanged, mx4.ValueChanged, mx5.ValueChanged, mx6.ValueChanged, mx7.ValueChanged, mx8.ValueChanged, mx9.ValueChanged, mx10.ValueChanged
        Dim i As Integer
        For i = 1 To 10
            If (sender.Equals(mxx(i))) Then
                mic(i).x = mxx(i).Value
                mic(i).actualizarp()
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub my_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles my1.ValueChanged, my2.ValueChanged, my3.ValueChanged, my4.ValueChanged, my5.ValueChanged, my6.ValueChanged, my7.ValueChanged, my8.ValueChanged, my9.ValueChanged, my10.ValueChanged
        Dim i As Integer
        For i = 1 To 10
            If (sender.Equals(myy(i))) Then
                mic(i).y = myy(i).Value
                mic(i).actualizarp()
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' While the left button is held in measuring mode, draws a green line from linea_utilitaria's
    ''' start to the pointer. It shows the length in metres and the travel time at 340 m/s in
    ''' milliseconds, and copies the time to the clipboard.
    ''' </summary>
    Public Sub dibuja_linea_medicion()
        Dim juego As Graphics
        Dim color_texto As Color
        Dim bmp As Bitmap
        Dim fin(2) As Point
        Dim x1aux As Integer
        Dim x2aux As Integer
        Dim y1aux As Integer
        Dim y2aux As Integer
        Dim distancia As Double
        Dim distanciasegundo As Double
        bmp = PictureBox1.Image
        juego = Graphics.FromImage(bmp)

        color_texto = Color.Green
        Dim lapizunolarguito As Pen
        lapizunolarguito = New Pen(color_texto, 2)
        ' MouseButtons is the current button state polled at draw time, not an event argument.
        ' Releasing the button hides both labels on the next redraw.
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            If midiendo Then
                x1aux = ordenada(linea_utilitaria.x1)
                y1aux = absisa(linea_utilitaria.y1)
                x2aux = ordenada(xahora)
                y2aux = absisa(yahora)
                juego.DrawLine(lapizunolarguito, x1aux, y1aux, x2aux, y2aux)
                ' The distance is computed in model units from xahora/yahora, not in pixels, so it
                ' does not depend on the zoom.
                distancia = Math.Sqrt((yahora - linea_utilitaria.y1) ^ 2 + (xahora - linea_utilitaria.x1) ^ 2)
                distanciasegundo = distancia
                ' The value is truncated, not rounded, to four decimals: 3.45678 becomes 34567.8,
                ' then 34567, then 3.4567 m.
                distancia = distancia * 10000
                distancia = Math.Truncate(distancia)
                distancia = distancia / 10000
                Me.distancia.Text = distancia.ToString() + " m."
                Me.distancia.Visible = True
                ' The time uses the untruncated distance: 3.45678 / 340 ≈ 0.010167 s, × 10000 ≈
                ' 101.67, truncated to 101, / 10 = 10.1 ms. The result is therefore milliseconds
                ' truncated to 0.1 ms.
                distanciasegundo = distanciasegundo / 340
                distanciasegundo = distanciasegundo * 10000
                distanciasegundo = Math.Truncate(distanciasegundo)
                distanciasegundo = distanciasegundo / 10 'esto no se si lo quiero o no
                ' The clipboard is overwritten on every redraw while the button is held, so it
                ' ends up holding the last time shown.
                Clipboard.SetText(distanciasegundo.ToString)
                If idioma = "español" Then
                    tiempo.Text = distanciasegundo.ToString + " ms. (tiempo copiado al portapapeles)"
                Else
                    tiempo.Text = distanciasegundo.ToString + " ms. (time copied to clipboard)"

                End If
                tiempo.Visible = True
            End If
        Else
            Me.distancia.Visible = False
            Me.tiempo.Visible = False
        End If

        juego.DrawImage(bmp, 0, 0)
        PictureBox1.Image = bmp
        juego.Dispose()
        lapizunolarguito.Dispose()

    End Sub
    ''' <summary>
    ''' Draws every active stored line and, while drawing, the line being dragged. In erase mode,
    ''' lines to be removed are drawn in red.
    ''' </summary>
    Public Sub dibuja_lineas()
        Dim juego As Graphics
        Dim color_texto As Color
        Dim bmp As Bitmap
        Dim fin(2) As Point
        Dim i, x1aux, x2aux, y1aux, y2aux As Integer
        bmp = PictureBox1.Image

        juego = Graphics.FromImage(bmp)

        color_texto = Color.White

        ' All lines are drawn with the single pen linea(1).lapiz. Its colour is set before each
        ' draw and carries over to later lines until changed again. The highlight check runs for
        ' every slot, active or not.
        For i = 1 To 1000
            If borrando And indicador_borrar = 1 And Not boton_izquierdo_apretado Then
                If i = indicedmenor Then
                    linea(1).lapiz.Color = Color.Red

                Else
                    linea(1).lapiz.Color = color_dibujos
                End If
            End If
            If linea(i).estado Then

                x1aux = Math.Round(ordenada(linea(i).x1))
                y1aux = Math.Round(absisa(linea(i).y1))
                x2aux = Math.Round(ordenada(linea(i).x2))
                y2aux = Math.Round(absisa(linea(i).y2))
                ' When both ends round to the same pixel, y1 is nudged by 1, so a very short line
                ' still shows as a one-pixel segment.
                If x1aux = x2aux And y1aux = y2aux Then
                    y1aux = y1aux + 1
                End If

                If borrando Then
                    If boton_izquierdo_apretado Then
                        If Not xapreta = xahora And Not yapreta = yahora Then
                            ' A line turns red only when both ends lie strictly inside the box
                            ' from the press point to the pointer, with x increasing and y
                            ' decreasing. For example, pressing at (2,5) and moving to (6,1) marks
                            ' a line from (3,4) to (5,2). Dragging in the other directions marks
                            ' nothing.
                            If linea(i).x1 > xapreta And linea(i).x1 < xahora And linea(i).x2 > xapreta And linea(i).x2 < xahora And linea(i).y1 < yapreta And linea(i).y1 > yahora And linea(i).y2 < yapreta And linea(i).y2 > yahora Then
                                linea(1).lapiz.Color = Color.Red
                            Else
                                linea(1).lapiz.Color = color_dibujos
                            End If
                        End If
                    End If

                End If
                juego.DrawLine(linea(1).lapiz, x1aux, y1aux, x2aux, y2aux)

            End If
        Next
        ' This preview line uses linea(1).lapiz with whatever colour the loop left on it.
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            If dibujando Then
                x1aux = ordenada(linea_utilitaria.x1)
                y1aux = absisa(linea_utilitaria.y1)
                x2aux = ordenada(xahora)
                y2aux = absisa(yahora)
                juego.DrawLine(linea(1).lapiz, x1aux, y1aux, x2aux, y2aux)
            End If
        End If

        juego.DrawImage(bmp, 0, 0)
        PictureBox1.Image = bmp
        juego.Dispose()

    End Sub
    ''' <summary>
    ''' Draws each active circle as an ellipse in its p1–p2 box, with a small cross at ubicacion.
    ''' </summary>
    Public Sub dibuja_circulos()
        Dim juego As Graphics
        Dim bmp As Bitmap

        bmp = PictureBox1.Image
        juego = Graphics.FromImage(bmp)
        Dim i As Integer
        For i = 1 To numero_maximo_de_circulos
            If circulo(i).estado Then
                ' The converted pixel points are stored back on the circle, so punto_1, punto_2
                ' and ubicacion_punto reflect the zoom and offset of the latest draw.
                circulo(i).punto_1 = punto_ordenado_para_dibujar(circulo(i).p1)
                circulo(i).punto_2 = punto_ordenado_para_dibujar(circulo(i).p2)
                juego.DrawEllipse(circulo(i).lapiz, circulo(i).punto_1.X, circulo(i).punto_1.Y, circulo(i).punto_2.X - circulo(i).punto_1.X, circulo(i).punto_2.Y - circulo(i).punto_1.Y)
                circulo(i).ubicacion_punto = punto_ordenado_para_dibujar(circulo(i).ubicacion)
                ' The cross arms reach 2 pixels on each side of the centre at any zoom.
                juego.DrawLine(circulo(i).lapiz, circulo(i).ubicacion_punto.X - 2, circulo(i).ubicacion_punto.Y, circulo(i).ubicacion_punto.X + 2, circulo(i).ubicacion_punto.Y)
                juego.DrawLine(circulo(i).lapiz, circulo(i).ubicacion_punto.X, circulo(i).ubicacion_punto.Y - 2, circulo(i).ubicacion_punto.X, circulo(i).ubicacion_punto.Y + 2)
            End If
        Next
        juego.DrawImage(bmp, 0, 0)
        PictureBox1.Image = bmp
        juego.Dispose()
    End Sub
    ''' <summary>
    ''' Overlays a fixed pixel grid that ignores the zoom and offset used for the other layers.
    ''' </summary>
    Public Sub dibuja_rejilla_campo_sonoro()
        Dim juego As Graphics
        Dim color_texto As Color
        Dim bmp As Bitmap
        Dim fin(2) As Point
        Dim i As Integer

        bmp = PictureBox1.Image

        juego = Graphics.FromImage(bmp)

        color_texto = Color.DarkGray
        Dim lapizunolarguito As Pen
        lapizunolarguito = New Pen(color_texto, 0)
        ' Vertical lines fall at x = 50 to 1250 and horizontal lines at y = 50 to 600, every 50
        ' pixels. A width-0 pen draws one-pixel lines.
        For i = 1 To 25
            juego.DrawLine(lapizunolarguito, 50 * i, 0, 50 * i, PictureBox1.Height)
        Next
        For i = 1 To 12
            juego.DrawLine(lapizunolarguito, 0, 50 * i, PictureBox1.Width, 50 * i)
        Next


        juego.DrawImage(bmp, 0, 0)
        PictureBox1.Image = bmp
        juego.Dispose()
        lapizunolarguito.Dispose()


    End Sub
    ''' <summary>
    ''' Draws the four sides of the reflection chamber rectangle from p1 and p2. Each enabled side
    ''' is drawn with lapiz and then lapiz_secundario over it; each disabled side is drawn with
    ''' lapiz_falso.
    ''' </summary>
    Public Sub dibuja_camara_de_reflexiones()

        Dim juego As Graphics
        Dim bmp As Bitmap

        bmp = PictureBox1.Image
        juego = Graphics.FromImage(bmp)
        camara_de_reflexiones.punto1.X = ordenada(camara_de_reflexiones.p1.X)
        camara_de_reflexiones.punto1.Y = absisa(camara_de_reflexiones.p1.Y)
        camara_de_reflexiones.punto2.X = ordenada(camara_de_reflexiones.p2.X)
        camara_de_reflexiones.punto2.Y = absisa(camara_de_reflexiones.p2.Y)
        ' The side named left runs at x = punto1.X, bottom at y = punto1.Y, right at x = punto2.X
        ' and top at y = punto2.Y.
        If camara_de_reflexiones.estado_izquierdo Then
            juego.DrawLine(camara_de_reflexiones.lapiz, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto1.Y, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto2.Y)
            juego.DrawLine(camara_de_reflexiones.lapiz_secundario, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto1.Y, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto2.Y)

        Else
            juego.DrawLine(camara_de_reflexiones.lapiz_falso, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto1.Y, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto2.Y)

        End If

        If camara_de_reflexiones.estado_abajo Then
            juego.DrawLine(camara_de_reflexiones.lapiz, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto1.Y, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto1.Y)
            juego.DrawLine(camara_de_reflexiones.lapiz_secundario, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto1.Y, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto1.Y)

        Else
            juego.DrawLine(camara_de_reflexiones.lapiz_falso, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto1.Y, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto1.Y)

        End If

        If camara_de_reflexiones.estado_derecho Then
            juego.DrawLine(camara_de_reflexiones.lapiz, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto2.Y, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto1.Y)
            juego.DrawLine(camara_de_reflexiones.lapiz_secundario, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto2.Y, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto1.Y)

        Else
            juego.DrawLine(camara_de_reflexiones.lapiz_falso, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto2.Y, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto1.Y)

        End If

        If camara_de_reflexiones.estado_arriba Then
            juego.DrawLine(camara_de_reflexiones.lapiz, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto2.Y, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto2.Y)
            juego.DrawLine(camara_de_reflexiones.lapiz_secundario, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto2.Y, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto2.Y)

        Else
            juego.DrawLine(camara_de_reflexiones.lapiz_falso, camara_de_reflexiones.punto2.X, camara_de_reflexiones.punto2.Y, camara_de_reflexiones.punto1.X, camara_de_reflexiones.punto2.Y)

        End If


        juego.DrawImage(bmp, 0, 0)
        PictureBox1.Image = bmp
        juego.Dispose()
    End Sub
    ''' <summary>
    ''' Returns the straight-line distance between two points as Object, since no return type is
    ''' declared. For example, (0,0) and (3,4) give 5.
    ''' </summary>
    Public Function distancia_2d(ByVal p1 As PointF, ByVal p2 As PointF)
        Return Math.Sqrt((p1.Y - p2.Y) ^ 2 + (p1.X - p2.X) ^ 2)

    End Function
End Class
