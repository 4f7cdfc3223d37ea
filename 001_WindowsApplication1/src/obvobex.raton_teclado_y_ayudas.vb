' Handles mouse releases and keys on the sound-field picture box, and adds right-click help
' messages for the form's controls. A mouse release finishes whatever the mode flags ask for:
' adding a line, a surface or a human, or erasing one item by click or several by a dragged box.
' It uses press, current and release points kept in shared form fields. Keys trigger sub-bass
' calls, zoom, moving the whole array, storing the pointer position in the memory boxes and
' switching modes through existing button handlers. Project saving, image cropping through a JPEG
' round trip and placing microphone 1 from the memory boxes complete the file.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.IO.Ports
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each mode block below runs independently, so more than one can act on one release if several
    ''' flags are set. An early Exit Sub in the surface or human block skips every block after it.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        Dim i As Integer
        boton_izquierdo_apretado = False
        ' The release point is taken from xahora/yahora, the current field coordinates, not from
        ' the pixel location. xfinal/yfinal keep the raw pixel position instead.
        xsuelta = xahora
        ysuelta = yahora
        xfinal = e.Location.X
        yfinal = e.Location.Y
        ' The guard keeps the count at 1000 or less. Because the count is incremented before use,
        ' lines occupy slots 1 to 1000. The start point comes from linea_utilitaria.x1/y1 as
        ' already set, and the current point becomes the end.
        If dibujando AndAlso numerodelineas < 1000 Then
            numerodelineas += 1
            linea(numerodelineas).estado = True
            linea_utilitaria.x2 = xahora
            linea_utilitaria.y2 = yahora
            linea(numerodelineas).x1 = linea_utilitaria.x1
            linea(numerodelineas).x2 = linea_utilitaria.x2
            linea(numerodelineas).y1 = linea_utilitaria.y1
            linea(numerodelineas).y2 = linea_utilitaria.y2
            ' actualizar_valores is called only after both endpoints are copied, so whatever it
            ' derives sees the finished segment.
            linea(numerodelineas).actualizar_valores()
        End If
        If dibujando_superficie Then
            ' Verificar si la cantidad de superficies ya llegó al máximo para hacer loop.
            If numerodesuperficies >= 5 Then
                Exit Sub
            Else
                numerodesuperficies += 1
                piso(numerodesuperficies).estado = True
                linea_utilitaria.x2 = xahora
                linea_utilitaria.y2 = yahora
                piso(numerodesuperficies).p1.x = linea_utilitaria.x1
                piso(numerodesuperficies).p2.x = linea_utilitaria.x2
                piso(numerodesuperficies).p1.y = linea_utilitaria.y1
                piso(numerodesuperficies).p2.y = linea_utilitaria.y2
                piso(numerodesuperficies).actualizar_valores()
            End If
        End If
        If borrando Then

            ' A press and release at the same point counts as a click. It removes the single item
            ' chosen beforehand through indicador_borrar and indicedmenor: 1 is a line, 2 a human,
            ' 3 a surface.
            If xapreta = xahora And yapreta = yahora Then

                If indicador_borrar = 1 Then
                    linea(indicedmenor).estado = False
                    ' After a line is removed the index is parked at 1000, while the human and
                    ' surface branches reset it to 0.
                    indicedmenor = 1000
                ElseIf indicador_borrar = 2 Then
                    humano(indicedmenor).estado = False
                    indicedmenor = 0
                ElseIf indicador_borrar = 3 Then
                    ' Surfaces go through borrar_superficie instead of just clearing estado, so
                    ' the list stays packed and numerodesuperficies stays accurate.
                    Call borrar_superficie(indicedmenor)
                    indicedmenor = 0
                End If

            End If

            ' Ahora hay que hacer que si se dibuja solo un cuadrado, y no se hace click, se borra todo lo que pilla.
            If xsuelta <> xapreta And ysuelta <> yapreta Then


                For i = 1 To 50
                    ' The bounds are strict and written in one direction. A human matches only if
                    ' its center lies right of the press point and left of the release point, and
                    ' below the press y and above the release y. Example: press (2,8), release
                    ' (6,3), center (4,5) matches. Dragging the other way matches nothing.
                    If humano(i).corazon.x < xsuelta And humano(i).corazon.x > xapreta And humano(i).corazon.y < yapreta And humano(i).corazon.y > ysuelta Then
                        humano(i).estado = False
                    End If
                Next i
                ' Lines are compared with xahora/yahora, which equal the release point set above.
                ' Both endpoints must lie strictly inside the box for a line to be disabled.
                For i = 1 To 1000

                    If linea(i).x1 > xapreta And linea(i).x1 < xahora And
                      linea(i).x2 > xapreta And linea(i).x2 < xahora And
                      linea(i).y1 < yapreta And linea(i).y1 > yahora And
                      linea(i).y2 < yapreta And linea(i).y2 > yahora Then
                        linea(i).estado = False

                    End If
                Next i
                ' The loop walks downward because borrar_superficie shifts later entries down one
                ' slot. Going from the top means every shifted entry has already been checked, so
                ' none is skipped or tested twice.
                For i = numerodesuperficies To 1 Step -1

                    If piso(i).p1.x > xapreta And piso(i).p1.x < xahora And
                      piso(i).p2.x > xapreta And piso(i).p2.x < xahora And
                      piso(i).p1.y < yapreta And piso(i).p1.y > yahora And
                      piso(i).p2.y < yapreta And piso(i).p2.y > yahora Then
                        Call borrar_superficie(i)
                    End If


                Next i

            End If
            ' borrar_campo and dibujador run after every release in erase mode, whether or not
            ' anything was removed.
            borrar_campo()
            dibujador()

        End If

        If dibujando_humanos Then
            ' Verificar si la cantidad de humanos ya llegó al máximo.
            If numero_de_humanos = numero_maximo_de_humanos Then
                Exit Sub
            Else
                numero_de_humanos += 1
                humano(numero_de_humanos).estado = True
                ' configura_puntos is called both before and after the position is set, so the
                ' final call uses the new x and y.
                humano(numero_de_humanos).configura_puntos()
                humano(numero_de_humanos).x = xahora
                humano(numero_de_humanos).y = yahora
                humano(numero_de_humanos).configura_puntos()

                borrar_campo()
                dibujador()

            End If
        End If

    End Sub
    ''' <summary>
    ''' Removes one surface by shifting later entries down over it. Example: with four surfaces,
    ''' deleting 2 sets the count to 3, disables slot 4, copies 3 into 2 and 4 into 3. Deleting the
    ''' last surface copies nothing. With none stored it returns at once.
    ''' </summary>
    Private Sub borrar_superficie(ByVal que_superficie As Integer)
        Dim i As Integer
        If numerodesuperficies = 0 Then Exit Sub
        numerodesuperficies -= 1
        ' The old last slot is disabled before the copy. Its coordinates are still read by the
        ' final copy step, because the loop goes up to the new count and reads index + 1.
        piso(numerodesuperficies + 1).estado = False

        For i = que_superficie To numerodesuperficies
            piso(i).p1.x = piso(i + 1).p1.x
            piso(i).p1.y = piso(i + 1).p1.y
            piso(i).p2.x = piso(i + 1).p2.x
            piso(i).p2.y = piso(i + 1).p2.y
            ' Only p1 and p2 are moved. Each receiving slot recomputes its derived values from the
            ' copied points.
            piso(i).actualizar_valores()

        Next i

    End Sub
    Private Sub keyupykeydown()


    End Sub
    Private Sub PictureBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PictureBox1.KeyDown


    End Sub
    ''' <summary>
    ''' Releasing Shift (key code 16) clears the flag that PreviewKeyDown sets. The two handlers
    ''' together track whether Shift is held.
    ''' </summary>
    Private Sub PictureBox1_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PictureBox1.KeyUp

        Select Case e.KeyValue
            Case 16
                shift_apretado_en_campo_sonoro = False
            Case Else

        End Select

    End Sub
    ''' <summary>
    ''' PreviewKeyDown sees the key before normal processing. Shift (16) only sets the flag, and the
    ''' checks below then act on the same key code.
    ''' </summary>
    Private Sub PictureBox1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles PictureBox1.PreviewKeyDown
        Dim i As Integer
        Select Case e.KeyValue
            Case 16
                shift_apretado_en_campo_sonoro = True
            Case Else

        End Select
        ' The digit keys 1 to 9 (codes 49–57) map to 1–9, and 0 (code 48) maps to 10. With Shift
        ' held the call goes to cajas_concert, otherwise to bajos. Example: Shift+3 calls
        ' cajas_concert.nuevosubbajo(3).
        If shift_apretado_en_campo_sonoro = True Then
            Select Case e.KeyValue
                Case 49
                    cajas_concert.nuevosubbajo(1)
                Case 50
                    cajas_concert.nuevosubbajo(2)
                Case 51
                    cajas_concert.nuevosubbajo(3)
                Case 52
                    cajas_concert.nuevosubbajo(4)
                Case 53
                    cajas_concert.nuevosubbajo(5)
                Case 54
                    cajas_concert.nuevosubbajo(6)
                Case 55
                    cajas_concert.nuevosubbajo(7)
                Case 56
                    cajas_concert.nuevosubbajo(8)
                Case 57
                    cajas_concert.nuevosubbajo(9)
                Case 48
                    cajas_concert.nuevosubbajo(10)
            End Select
        Else
            Select Case e.KeyValue
                Case 49
                    bajos.nuevosubbajo(1)
                Case 50
                    bajos.nuevosubbajo(2)
                Case 51
                    bajos.nuevosubbajo(3)
                Case 52
                    bajos.nuevosubbajo(4)
                Case 53
                    bajos.nuevosubbajo(5)
                Case 54
                    bajos.nuevosubbajo(6)
                Case 55
                    bajos.nuevosubbajo(7)
                Case 56
                    bajos.nuevosubbajo(8)
                Case 57
                    bajos.nuevosubbajo(9)
                Case 48
                    bajos.nuevosubbajo(10)
            End Select
        End If

        ' I (73) zooms in and O (79) zooms out.
        If e.KeyValue = 73 Then
            Call zoomin()
        End If

        If e.KeyValue = 79 Then
            Call zoomout()
        End If
        ' Mover todo el array
        If e.KeyValue = 65 Then
            arrayelipsis.moverelarray(xahora, yahora)
            arrayelipsis.actualizarcoordenadas()
            If array.Visible Then
                array.xsuperior.Value = xahora
                array.ysuperior.Value = yahora
            End If
            For i = 1 To arrayelipsis.numerodealtavoces

                coordenadax(i).Text = speaker(i).x
                coordenaday(i).Text = speaker(i).y
            Next i
            ysuperior.Value = speaker(1).y
            xsuperior.Value = speaker(1).x
        End If

        ' F1 to F10 (112–121) first store the pointer position in the memory boxes, with commas
        ' turned into dots. Val reads only a dot as the decimal separator, so "3,5" would come
        ' back as 3. The memory is filled before the button handler below is called.
        If e.KeyValue > 111 And e.KeyValue < 122 Then
            xmemoria.Text = Replace(xahora, ",", ".")
            ymemoria.Text = Replace(yahora, ",", ".")

        End If
        ' One handler serves all ten buttons. Each F key passes its own button, mico1 to mico10,
        ' as sender.
        If e.KeyValue = 112 Then
            Call mico10_Click(mico1, e)

        End If
        If e.KeyValue = 113 Then
            Call mico10_Click(mico2, e)

        End If
        If e.KeyValue = 114 Then
            Call mico10_Click(mico3, e)

        End If
        If e.KeyValue = 115 Then
            Call mico10_Click(mico4, e)

        End If
        If e.KeyValue = 116 Then
            Call mico10_Click(mico5, e)

        End If
        If e.KeyValue = 117 Then
            Call mico10_Click(mico6, e)

        End If
        If e.KeyValue = 118 Then
            Call mico10_Click(mico7, e)

        End If
        If e.KeyValue = 119 Then
            Call mico10_Click(mico8, e)

        End If
        If e.KeyValue = 120 Then
            Call mico10_Click(mico9, e)

        End If
        If e.KeyValue = 121 Then
            Call mico10_Click(mico10, e)

        End If
        ' The space bar (32) calls generadorfantastico.
        If e.KeyValue = 32 Then
            Call generadorfantastico()

        End If
        ' L, E, H and D reuse one mode handler. The button passed as sender decides whether
        ' drawing, erasing, placing humans or measuring distance is switched.
        If e.KeyValue = 76 Then 'L
            Call dubujasuperficie_boton_Click(dibujoactivado_boton, e)

        End If
        If e.KeyValue = 69 Then 'E
            Call dubujasuperficie_boton_Click(borrar_boton, e)

        End If
        If e.KeyValue = 72 Then 'H
            Call dubujasuperficie_boton_Click(dibujahumano_boton, e)

        End If
        If e.KeyValue = 68 Then 'D
            Call dubujasuperficie_boton_Click(medirdistancia_boton, e)

        End If


    End Sub

    ''' <summary>
    ''' guarda_variable_proyecto is called first to build the proyecto text. With a known path it is
    ''' written straight to disk and the project is marked saved. Otherwise this handler only
    ''' prepares and shows the save dialog.
    ''' </summary>
    Friend Sub guardarproyecto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button29.Click, Button19.Click
        guarda_variable_proyecto()
        If ruta_proyecto_guardado <> "" Then
            IO.File.WriteAllText(ruta_proyecto_guardado, proyecto)
            proyecto_guardado = True
            Exit Sub
        End If
        SaveFileDialog1.Filter = "Guardar Proyecto G.P.A. Elipsis |*.obvobex"
        SaveFileDialog1.Title = "Guarda un Proyecto G.P.A."
        ' The file name is cleared so that no earlier name is offered in the dialog.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the credits form and gives it focus.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acercade.Click
        creditos.Visible = True
        creditos.Focus()
    End Sub


    ''' <summary>
    ''' Copies the region of imagen that starts at punto2 and has size tamaño. It is drawn at
    ''' posicion on a new bitmap of that size, encoded as JPEG and decoded again, so the result is
    ''' lossy. The input image is disposed here, so callers must not use it afterwards.
    ''' </summary>
    Public Function recortaImagen(ByVal imagen As Image, ByVal posicion As Point, ByVal tamaño As Size, ByVal punto2 As Point) As Image


        Dim imagen_final As New Bitmap(tamaño.Width, tamaño.Height)
        imagen_final.SetResolution(72, 72)
        '72x72, es la resolucion estandar

        Dim graphics As Graphics = graphics.FromImage(imagen_final)
        graphics.SmoothingMode = SmoothingMode.AntiAlias
        graphics.InterpolationMode = InterpolationMode.HighQualityBicubic
        graphics.PixelOffsetMode = PixelOffsetMode.HighQuality

        graphics.DrawImage(imagen, New Rectangle(posicion, tamaño), New Rectangle(punto2, tamaño), GraphicsUnit.Pixel)

        Dim ms As New System.IO.MemoryStream

        imagen_final.Save(ms, ImageFormat.Jpeg)
        ' The stream is rewound so the new Bitmap decodes from the start. GDI+ requires the stream
        ' to stay open while the bitmap built from it is in use, so ms is not closed here.
        ms.Position = 0


        imagen.Dispose()
        imagen_final.Dispose()
        graphics.Dispose()

        Dim imagen_de_vuelta As New Bitmap(ms)
        Return imagen_de_vuelta

    End Function
    ''' <summary>
    ''' These help handlers share one rule: only a right-click shows the message, and any other
    ''' button does nothing.
    ''' </summary>
    Private Sub limpiargrafico_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control L: Este botón permite limpiar el Campo de predicción acústica.")
        End If
    End Sub

    Private Sub grilla_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control G: Este botón permite ver y esconder la grilla.")
        End If
    End Sub

    Private Sub Button1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Set: Situa un altavoz en el último punto guardado en memoria. Para guardar puntos de coordenadas en memoria, simplemente haga click en un punto cualquiera del campo sonoro.")
        End If
    End Sub


    Private Sub gain1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Gain: Le indicamos a G.P.A. una ganancia o atenuación a los altavoces.")
        End If
    End Sub

    Private Sub delay2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Delay: Le indicamos a G.P.A. un delay para cada altavoz, en resolución máxima de 0,01 ms.")
        End If
    End Sub

    Private Sub rotacion1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Rotación: Aplicamos grados de rotación a los altavoces, en resolución de 1 grado sexagesimal.")
        End If
    End Sub

    Private Sub Checkdeth_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Check Maestro: Cuando este control está activado, se considerarán en MUTE los altavoces seleccionados. Este control morirá pronto, en nuevas actualizaciones del soft.")
        End If
    End Sub
    Private Sub importar1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Importar: Nos permite importar un archivo de Caja Acústica (*.sspeaker) y asignar sus caracterizaciones al altavoz seleccionado. De otra forma, los altavoces se consideraran perfectos planos omnidireccionales.")
        End If
    End Sub


    Private Sub resetcaja20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Resetear Caracterización: Este botón le quita al altavoz correspondiente la caracterización correspondiente a respuesta de frecuencia y diagrama polar. El altavoz queda plano en frecuencias y omnidireccional ideal.")
        End If
    End Sub
    Private Sub borra1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Borrar Altavoz: Saca el altavoz del campo sonoro y resetea sus valores de Gain, delay y rotación.")
        End If
    End Sub


    Private Sub uyu0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Información de Resumen de Impulso: En estos contenedores se escribe la información correspondiente a resumen de impulso (Distancias y delays asociados)")
        End If
    End Sub

    Private Sub botongenerar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles botongenerar.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("GENERAR: Genera la predicción acústica.")
        End If
    End Sub

    Private Sub fase1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Polaridad: Este control permite, para cada altavoz, invertir la polaridad.")
        End If
    End Sub
    Private Sub Check1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Check Multiuso: Este control nos permite realizar múltiples operaciones con grupos de altavoces, por ejemplo mover, asignar el mismo gain, delay, rotación, importar archivo de caracterización .sspeaker, etc. Atención: En la actual versión de OBVOBEX, este control también funciona como MUTE para los altavoces que esten seleccionados, SIEMPRE que el check maestro esté activado. El check maestro se encuentra en la esquina superior derecha.")
        End If
    End Sub

    Private Sub importarmultiple_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Control Importar Maestro: Mediante este control, podemos asignar un archivo .sspeaker, de caracterización de cajas acústicas OBVOBEX, a MULTIPLES altavoces. Exactamente, a todos los que tengan seleccionado su check-box particular.")
        End If
    End Sub


    Private Sub arriba_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Controles de Movimiento de Altavoces: Este control nos permite mover altavoces por el campo sonoro. Los altavoces que se moverán, serán los que tengan seleccionado su check box, pudiendo mover varios altavoces al mismo tiempo. Si desea que los altavoces se muevan más rápido, puede aumentar el tamaño de paso, en el box a la derecha de estos controles, desde 0.1 mt a 1 mt.")
        End If
    End Sub


    ''' <summary>
    ''' Shows general program information and how to get help by right-clicking any control.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("G.P.A. 1.0 GENERADOR DE PREDICCIONES ACUSTICAS. Para obtener ayuda sobre cualquier control, solo haga click-derecho sobre el control y obtendrá información. También puede bajar el manual de usuario desde http://manual.example")

    End Sub

    ''' <summary>
    ''' Places microphone 1 at the memory coordinates, which the F1–F10 keys or other code fill with
    ''' dot decimals that Val can read.
    ''' </summary>
    Private Sub microfono1_Click(ByVal sender As System.Object, ByVal e As EventArgs)
        mic(1).estado = True
        mic(1).x = Val(xmemoria.Text)
        mic(1).y = Val(ymemoria.Text)
        dibujamicrofonos()
    End Sub

    Private Sub MouseEnterdelpanel2(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setarray.Click


    End Sub

    Private Sub LOAD___()

    End Sub
End Class
