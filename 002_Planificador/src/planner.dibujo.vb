' Renders the planner's field view into PictureBox1 and redraws it when the controls change.
' variacion_respuesta_frecuencia first has borrar_campo put a fresh blank bitmap in
' PictureBox1.Image, then dibujador paints the layers onto that bitmap in this order: concert
' boxes, lines, the measurement line, and the optional grid. Each drawing routine takes
' PictureBox1.Image as its canvas, so the blank must be installed first. World coordinates become
' pixels through ordenada (x) and absisa (y), and factorzoom scales font sizes and label offsets.
' The checkbox and numeric handlers write into the shared concert array and form flags, then
' request a full redraw.
Imports System.Drawing.Drawing2D

Partial Public Class planner
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Styles the form-level pens that dibuja_cajas_concert uses. Coverage edges become gray dashes
    ''' and axis lines become red dots, so this must run before a draw for those styles to appear.
    ''' </summary>
    Sub configuracion_lapices_especiales()
        lapiz_coberturas.DashStyle = Drawing.Drawing2D.DashStyle.Dash
        lapiz_coberturas.DashOffset = 50
        lapiz_coberturas.Color = Color.Gray
        lapiz_ejes.DashStyle = Drawing.Drawing2D.DashStyle.Dot
        lapiz_ejes.Color = Color.Red
    End Sub

    ''' <summary>
    ''' Copies the live coordinates shown in xinmediato and yinmediato into the memory fields, so a
    ''' click freezes the last position the mouse-tracking code reported.
    ''' </summary>
    Private Sub PictureBox1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        xmemoria.Text = xinmediato.Text
        ymemoria.Text = yinmediato.Text
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' While controles_deshabilitados is set, the checkbox can be changed from code without
        ' storing the flag or triggering a redraw.
        If controles_deshabilitados = True Then Exit Sub
        If CheckBox1.Checked = True Then
            dibujar_rejillas_campo_sonoro = True
        Else
            dibujar_rejillas_campo_sonoro = False
        End If
        variacion_respuesta_frecuencia()
    End Sub


    Public Sub variacion_respuesta_frecuencia()
        ' Order matters: clearing after drawing would wipe the new frame, and skipping the clear
        ' would stack the new layers over the previous frame.
        borrar_campo()
        dibujador()
    End Sub


    Sub borrar_campo()
        Dim objeto_bitmap As Bitmap

        ' Drawing goes onto a new bitmap built from bodega2.borra.Image, so that image is never
        ' painted on. The bitmap takes PictureBox1's size, which the form scales by its font, so
        ' that it covers the area ordenada, absisa and the mouse map over.
        objeto_bitmap = New Bitmap(bodega2.borra.Image, PictureBox1.Size)
        PictureBox1.Image = objeto_bitmap
    End Sub

    Sub dibuja_cajas_concert()
        Dim objeto_bitmap As Bitmap
        objeto_bitmap = PictureBox1.Image
        Dim objeto_graphics As Graphics
        objeto_graphics = Graphics.FromImage(objeto_bitmap)
        Dim color_de_dibujo As System.Drawing.Color
        Dim i As Integer
        Dim fuente_letra As Font
        color_de_dibujo = Color.White
        Dim lapiz_relleno_concert As New System.Drawing.Pen(color_de_dibujo, 0)
        Dim pincel_relleno_concert As Brush
        pincel_relleno_concert = Drawing.Brushes.Azure
        Dim puntito_poligono(4) As Point
        Dim desplazamiento_x As Integer
        Dim desplazamiento_y As Integer
        ' For each enabled non-omni box, builds a five-point coverage polygon. It runs from
        ' coverage point 1 to point 2, then to points 2 and 3 shifted by the displacement, then
        ' back to point 3. The shift is added in world units before conversion to pixels.
        If pintar_coberturas Then
            For i = 1 To numeromaximodecajasconcert
                If concert(i).estado = True And concert(i).tipo <> "omni" Then
                    ' Example: rotacion 120 is outside ±90, so x shifts by -200 and y by -120.
                    ' Rotacion 30 gives x +200 and y -30.
                    If concert(i).rotacion > 90 Or concert(i).rotacion < -90 Then
                        desplazamiento_x = -200
                    Else
                        desplazamiento_x = 200
                    End If
                    desplazamiento_y = -concert(i).rotacion
                    puntito_poligono(0).X = ordenada(concert(i).puntos_cobertura(1).x)
                    puntito_poligono(0).Y = absisa(concert(i).puntos_cobertura(1).y)
                    puntito_poligono(1).X = ordenada(concert(i).puntos_cobertura(2).x)
                    puntito_poligono(1).Y = absisa(concert(i).puntos_cobertura(2).y)
                    puntito_poligono(2).X = ordenada(concert(i).puntos_cobertura(2).x + desplazamiento_x)
                    puntito_poligono(2).Y = absisa(concert(i).puntos_cobertura(2).y + desplazamiento_y)
                    puntito_poligono(3).X = ordenada(concert(i).puntos_cobertura(3).x + desplazamiento_x)
                    puntito_poligono(3).Y = absisa(concert(i).puntos_cobertura(3).y + desplazamiento_y)
                    puntito_poligono(4).X = ordenada(concert(i).puntos_cobertura(3).x)
                    puntito_poligono(4).Y = absisa(concert(i).puntos_cobertura(3).y)

                    ' Fills go in before the outlines drawn below, so the box lines stay visible
                    ' on top of the coverage area.
                    objeto_graphics.FillPolygon(pincel_relleno_concert, puntito_poligono)
                End If

            Next
        End If


        ' Outlines each enabled box as the closed path p1-p2-p3-p4-p5-p1, then adds the two edges
        ' p2-p6 and p5-p6.
        For i = 1 To numeromaximodecajasconcert
            If concert(i).estado = True Then
                objeto_graphics.DrawLine(lapiz_concert, ordenada(concert(i).p1.x), absisa(concert(i).p1.y), ordenada(concert(i).p2.x), absisa(concert(i).p2.y))

                objeto_graphics.DrawLine(lapiz_concert, ordenada(concert(i).p2.x), absisa(concert(i).p2.y), ordenada(concert(i).p3.x), absisa(concert(i).p3.y))
                objeto_graphics.DrawLine(lapiz_concert, ordenada(concert(i).p3.x), absisa(concert(i).p3.y), ordenada(concert(i).p4.x), absisa(concert(i).p4.y))
                objeto_graphics.DrawLine(lapiz_concert, ordenada(concert(i).p4.x), absisa(concert(i).p4.y), ordenada(concert(i).p5.x), absisa(concert(i).p5.y))


                objeto_graphics.DrawLine(lapiz_concert, ordenada(concert(i).p5.x), absisa(concert(i).p5.y), ordenada(concert(i).p1.x), absisa(concert(i).p1.y))


                objeto_graphics.DrawLine(lapiz_concert, ordenada(concert(i).p2.x), absisa(concert(i).p2.y), ordenada(concert(i).p6.x), absisa(concert(i).p6.y))
                objeto_graphics.DrawLine(lapiz_concert, ordenada(concert(i).p5.x), absisa(concert(i).p5.y), ordenada(concert(i).p6.x), absisa(concert(i).p6.y))
            End If
        Next
        ' Label size follows zoom, so factorzoom 2 gives 10-point numbers. Each number is placed
        ' at p1 plus the entry's lugarnumerox and lugarnumeroy, scaled by the same factor.
        fuente_letra = New Font("arial", (5 * factorzoom))
        For i = 1 To numeromaximodecajasconcert

            If concert(i).estado = True Then
                objeto_graphics.DrawString(i.ToString, fuente_letra,
                pinta_color_texto,
                ordenada(concert(i).p1.x) + (concert(i).lugarnumerox * factorzoom),
                absisa(concert(i).p1.y) + (concert(i).lugarnumeroy * factorzoom))
            End If
        Next

        ' Axis line for every enabled box, running from p1 to p7 with the dotted red pen.
        If dibujar_ejes_concert Then
            For i = 1 To numeromaximodecajasconcert
                If (concert(i).estado) = True Then
                    objeto_graphics.DrawLine(lapiz_ejes, ordenada(concert(i).p1.x), absisa(concert(i).p1.y), ordenada(concert(i).p7.x), absisa(concert(i).p7.y))
                End If
            Next
        End If
        ' Two coverage edges from p1 to p8 and from p1 to p9. Omni boxes are skipped here, as in
        ' the fill above.
        If dibujar_coberturas Then
            For i = 1 To numeromaximodecajasconcert
                If (concert(i).estado = True And concert(i).tipo <> "omni") Then
                    objeto_graphics.DrawLine(lapiz_coberturas, ordenada(concert(i).p1.x), absisa(concert(i).p1.y), ordenada(concert(i).p8.x), absisa(concert(i).p8.y))

                    objeto_graphics.DrawLine(lapiz_coberturas, ordenada(concert(i).p1.x), absisa(concert(i).p1.y), ordenada(concert(i).p9.x), absisa(concert(i).p9.y))

                End If
            Next
        End If


        objeto_graphics.DrawImage(objeto_bitmap, 0, 0)
        ' Puts the drawn bitmap back into PictureBox1.Image so the control shows it; later layers
        ' read it back from there.
        PictureBox1.Image = objeto_bitmap

    End Sub


    Private Sub SCROLLLLLLL()
    End Sub


    ''' <summary>
    ''' Zooms only while mouse_campo is set. A negative Delta calls zoomin, a positive Delta calls
    ''' zoomout, and zero does nothing.
    ''' </summary>
    Private Sub supermousewheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If mouse_campo Then
            If e.Delta < 0 Then
                zoomin()
            End If
            If e.Delta > 0 Then
                zoomout()
            End If
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all sixteen checkboxes. The sender's Tag, read late-bound, is compared
    ''' with each index, and the first match stores the checked state in concert(i).estado and
    ''' redraws once. It has no controles_deshabilitados guard, so changes made from code also
    ''' redraw.
    ''' </summary>
    Private Sub check_bafle_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check_bafle_16.CheckedChanged, check_bafle_15.CheckedChanged, check_bafle_14.CheckedChanged, check_bafle_13.CheckedChanged, check_bafle_12.CheckedChanged, check_bafle_11.CheckedChanged, check_bafle_10.CheckedChanged, check_bafle_9.CheckedChanged, check_bafle_8.CheckedChanged, check_bafle_7.CheckedChanged, check_bafle_6.CheckedChanged, check_bafle_5.CheckedChanged, check_bafle_4.CheckedChanged, check_bafle_3.CheckedChanged, check_bafle_2.CheckedChanged, check_bafle_1.CheckedChanged
        Dim i As Integer
        For i = 1 To 16
            If sender.tag = i Then
                concert(i).estado = sender.checked
                variacion_respuesta_frecuencia()
                Exit For
            End If
        Next

    End Sub


    ''' <summary>
    ''' One handler serves all sixteen x controls. The entry whose index equals the sender's Tag
    ''' takes the new value as x and calls actualizarp before the redraw. The redraw runs even when
    ''' no Tag matches.
    ''' </summary>
    Private Sub baflex9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles baflex9.ValueChanged, baflex8.ValueChanged, baflex7.ValueChanged, baflex6.ValueChanged, baflex5.ValueChanged, baflex4.ValueChanged, baflex3.ValueChanged, baflex2.ValueChanged, baflex1.ValueChanged, baflex10.ValueChanged, baflex11.ValueChanged, baflex12.ValueChanged, baflex13.ValueChanged, baflex14.ValueChanged, baflex15.ValueChanged, baflex16.ValueChanged

        If controles_deshabilitados = True Then Exit Sub

        Dim i As Integer
        For i = 1 To numeromaximodecajasconcert

            If sender.tag = i Then
                concert(i).x = sender.value
                concert(i).actualizarp()
            End If

        Next
        variacion_respuesta_frecuencia()

    End Sub

    ''' <summary>
    ''' Mirror of the x handler for the y controls, with the same Tag matching and the same
    ''' unconditional redraw.
    ''' </summary>
    Private Sub bafley9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bafley9.ValueChanged, bafley8.ValueChanged, bafley7.ValueChanged, bafley6.ValueChanged, bafley5.ValueChanged, bafley4.ValueChanged, bafley3.ValueChanged, bafley2.ValueChanged, bafley1.ValueChanged, bafley10.ValueChanged, bafley11.ValueChanged, bafley12.ValueChanged, bafley13.ValueChanged, bafley14.ValueChanged, bafley15.ValueChanged, bafley16.ValueChanged

        If controles_deshabilitados = True Then Exit Sub

        Dim i As Integer
        For i = 1 To numeromaximodecajasconcert
            If sender.tag = i Then
                concert(i).y = sender.value
                concert(i).actualizarp()
            End If

        Next
        variacion_respuesta_frecuencia()

    End Sub

    Sub dibujador()
        ' Later calls paint over earlier ones, so lines cover boxes and the grid, when enabled,
        ' lies on top of everything.
        dibuja_cajas_concert()
        dibuja_lineas()
        dibuja_linea_medicion()
        If dibujar_rejillas_campo_sonoro = True Then dibuja_rejilla_campo_sonoro()
    End Sub

    Sub dibuja_lineas()
        Dim i As Integer
        Dim objeto_bitmap As Bitmap

        ' Calls actualizarp on every active linea in the fixed 1000-slot table, starting at index
        ' 1, before any of them are drawn.
        For i = 1 To 1000
            If linea(i).estado = True Then
                linea(i).actualizarp()
            End If
        Next
        Dim puntito_poligono(2) As Point
        Dim fuente_letra As Font
        Dim xentera1 As Integer
        Dim yentera1 As Integer
        Dim xentera2 As Integer
        Dim yentera2 As Integer
        fuente_letra = New Font("arial", (10 * factorzoom))
        objeto_bitmap = PictureBox1.Image
        Dim objeto_graphics As Graphics
        Dim rec_mostrar_num_linea As Rectangle
        objeto_graphics = Graphics.FromImage(objeto_bitmap)

        For i = 1 To 1000

            ' Sets the pen for each slot before drawing. While erasing in mode indicador_borrar 1
            ' with the left button up, the line at indicedmenor is red and 3 wide. While
            ' detecting, it is blue. Other lines go back to color_dibujos at width 0. Outside
            ' these modes the pen keeps its last settings.
            If borrando = True And indicador_borrar = 1 And boton_izquierdo_apretado = False Then
                If i = indicedmenor Then
                    lapiz_lineas.Color = Color.Red
                    lapiz_lineas.Width = 3
                Else
                    lapiz_lineas.Color = color_dibujos
                    lapiz_lineas.Width = 0
                End If
            ElseIf detectando_linea = True Then
                If i = indicedmenor Then
                    lapiz_lineas.Color = Color.Blue
                    lapiz_lineas.Width = 3
                Else
                    lapiz_lineas.Color = color_dibujos
                    lapiz_lineas.Width = 0
                End If
            End If
            If linea(i).estado = True Then


                xentera1 = Math.Round(ordenada(linea(i).x1))
                yentera1 = Math.Round(absisa(linea(i).y1))
                xentera2 = Math.Round(ordenada(linea(i).x2))
                yentera2 = Math.Round(absisa(linea(i).y2))
                'el if que viene a continuación sólo es necesario 
                'si pintas con lapiz.
                'el brocha no lo necesita
                If xentera1 = xentera2 And yentera1 = yentera2 Then
                    yentera1 = yentera1 + 1
                End If
                ' Drag selection while erasing turns a line red only if both endpoints lie
                ' strictly inside the box. That box runs from the press point to the current
                ' point, with x greater than xapreta and y less than yapreta. Pressing at (10,50)
                ' and dragging to (40,20) marks the line (15,45)-(30,25). Dragging the other way
                ' marks nothing.
                If borrando = True And boton_izquierdo_apretado = True Then
                    If xapreta <> xahora And yapreta <> yahora Then

                        If linea(i).x1 > xapreta And linea(i).x1 < xahora And linea(i).x2 > xapreta And linea(i).x2 < xahora And linea(i).y1 < yapreta And linea(i).y1 > yahora And linea(i).y2 < yapreta And linea(i).y2 > yahora Then
                            lapiz_lineas.Color = Color.Red
                        Else
                            lapiz_lineas.Color = color_dibujos

                        End If

                    End If

                End If

                objeto_graphics.DrawLine(lapiz_lineas, xentera1, yentera1, xentera2, yentera2)

            End If
        Next
        ' Draws length labels. A white box 40 by 15, scaled by zoom, is set 10 units up and left
        ' of each line's midpoint, and largo_mostrable is printed over it.
        If indicar_longitudes Then
            For i = 1 To 1000
                If linea(i).estado = True Then
                    rec_mostrar_num_linea.X = ordenada(linea(i).punto_medio.x) - (10 * factorzoom)
                    rec_mostrar_num_linea.Y = absisa(linea(i).punto_medio.y) - (10 * factorzoom)
                    rec_mostrar_num_linea.Width = (40 * factorzoom)
                    rec_mostrar_num_linea.Height = (15 * factorzoom)
                    objeto_graphics.FillRectangle(Brushes.White, rec_mostrar_num_linea)

                    objeto_graphics.DrawString(linea(i).largo_mostrable.ToString, fuente_letra, pinta_color_texto, ordenada(linea(i).punto_medio.x) - (10 * factorzoom), absisa(linea(i).punto_medio.y) - (10 * factorzoom))
                End If
            Next
        End If

        ' While a line is being drawn and the left button is held, a preview runs from
        ' linea_utilitaria's start to the current mouse point, using the pen state left by the
        ' loop above.
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            If dibujando Then
                xentera1 = ordenada(linea_utilitaria.x1)
                yentera1 = absisa(linea_utilitaria.y1)
                xentera2 = ordenada(xahora)
                yentera2 = absisa(yahora)
                objeto_graphics.DrawLine(lapiz_lineas, xentera1, yentera1, xentera2, yentera2)
            End If
        End If

        objeto_graphics.DrawImage(objeto_bitmap, 0, 0)
        PictureBox1.Image = objeto_bitmap

    End Sub

    Sub dibuja_rejilla_campo_sonoro()
        Dim i As Integer
        Dim objeto_bitmap As Bitmap
        Dim objeto_graphics As Graphics
        Dim puntito_poligono(2) As Point
        objeto_bitmap = PictureBox1.Image
        objeto_graphics = Graphics.FromImage(objeto_bitmap)
        Dim color_de_dibujo As System.Drawing.Color
        color_de_dibujo = Color.DarkGray
        Dim lapiz_dibuja_limites As New System.Drawing.Pen(color_de_dibujo, 0)
        ' The grid uses fixed 50-pixel spacing: 9 vertical and 8 horizontal lines. It does not go
        ' through ordenada or absisa, so it stays put on screen when the view zooms or moves.
        For i = 1 To 9
            objeto_graphics.DrawLine(lapiz_dibuja_limites, 50 * i, 0, 50 * i, PictureBox1.Height)
        Next

        For i = 1 To 8
            objeto_graphics.DrawLine(lapiz_dibuja_limites, 0, 50 * i, PictureBox1.Width, 50 * i)
        Next
        objeto_graphics.DrawImage(objeto_bitmap, 0, 0)
        PictureBox1.Image = objeto_bitmap
    End Sub
End Class
